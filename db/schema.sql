-- Schema and start-up rows of the iusdb database (MariaDB / MySQL).
--
-- The tables are those the program's SQL, typed DataSets and search boxes name, in the state that the last
-- upgrade step (cseUpdate.fcnPQ312690_4156156, version 4.15.6.156) leaves, so no cseUpdate step runs on a
-- database made from this file. The VERSION row must match the program's assembly Minor.Build (15.6).
--
-- The program's SQL writes table names in both upper and lower case (ACCUSUARIOS, accusuarios), so the
-- server must run with lower_case_table_names=1; the names below are lower case to match that setting.
--
-- Ids 1-499999 are published rows, which updates insert by their own id; the user's own rows of correoscuentas,
-- diasferiados and plantillasdocumentos are numbered from 500001 (the screens list accounts above 500000).
--
-- Load with:  mysql -uroot -p < db/schema.sql
-- Login:      user admin, password admin.

CREATE DATABASE IF NOT EXISTS iusdb CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
USE iusdb;
SET NAMES utf8mb4;

CREATE TABLE accusuarios (
  id_usuario INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  clave VARBINARY(255) NULL,
  clave_pdf VARBINARY(255) NULL,
  imagen MEDIUMBLOB NULL,
  mail VARCHAR(250) NULL,
  nombre_apellido VARCHAR(250) NULL,
  usuario VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_usuario)
) ENGINE=InnoDB;

CREATE TABLE expedientes (
  id_expediente INT NOT NULL AUTO_INCREMENT,
  autos VARCHAR(250) NULL,
  fecha_fin DATE NULL,
  fecha_inicio DATE NULL,
  id_estado INT NULL,
  id_tipoexpediente INT NULL,
  id_tipoproceso INT NULL,
  id_usuario INT NULL,
  observaciones TEXT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_expediente)
) ENGINE=InnoDB;

CREATE TABLE personas (
  id_persona INT NOT NULL AUTO_INCREMENT,
  es_cliente VARCHAR(1) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_persona)
) ENGINE=InnoDB;

CREATE TABLE estadostareas (
  id_estadotarea int(11) NOT NULL auto_increment,
  descripcion varchar(45) NOT NULL,
  activo varchar(1) NOT NULL,
  aud_fec_alta datetime NOT NULL,
  aud_usuario_alta varchar(45) NOT NULL,
  aud_fec_modif datetime NOT NULL,
  aud_usuario_modif varchar(45) NOT NULL,
  PRIMARY KEY (id_estadotarea),
  UNIQUE KEY descripcion (descripcion)
) ENGINE=InnoDB;

CREATE TABLE accperfiles (
  id_perfil INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_perfil)
) ENGINE=InnoDB;

CREATE TABLE accpermisos (
  id_permiso INT NOT NULL AUTO_INCREMENT,
  id_perfil INT NULL,
  id_usuario INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_permiso)
) ENGINE=InnoDB;

CREATE TABLE accperpro (
  id_repercoor INT NOT NULL AUTO_INCREMENT,
  id_perfil INT NULL,
  id_proceso INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_repercoor)
) ENGINE=InnoDB;

CREATE TABLE accprocesos (
  id_proceso INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_proceso)
) ENGINE=InnoDB;

CREATE TABLE afiptiposcomprobantes (
  id_afiptipocomprobante INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_afiptipocomprobante)
) ENGINE=InnoDB;

CREATE TABLE afipwebservice (
  id_afipwebservice INT NOT NULL AUTO_INCREMENT,
  archivo_certificado VARCHAR(250) NULL,
  archivo_claveprivada VARCHAR(250) NULL,
  descripcion VARCHAR(250) NULL,
  urlwsaa VARCHAR(250) NULL,
  urlwsww VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_afipwebservice)
) ENGINE=InnoDB;

CREATE TABLE backup (
  id_backup INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  path_archivo VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_backup)
) ENGINE=InnoDB;

CREATE TABLE categorias (
  id_categoria INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_categoria)
) ENGINE=InnoDB;

CREATE TABLE comprobantesalicuotas (
  id_comprobantealicuota INT NOT NULL AUTO_INCREMENT,
  id_comprobanteemitido INT NULL,
  id_tipoalicuota INT NULL,
  imp_alicuota DECIMAL(15,2) NULL,
  imp_neto DECIMAL(15,2) NULL,
  por_alicuota DECIMAL(15,2) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_comprobantealicuota)
) ENGINE=InnoDB;

CREATE TABLE comprobantesdetalles (
  id_comprobantedetalle INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  cantidad DECIMAL(15,2) NULL,
  id_comprobantecancela INT NULL,
  id_comprobanteemitido INT NULL,
  id_concepto INT NULL,
  imp_alicuotaxcantidad DECIMAL(15,2) NULL,
  imp_descuentoxcantidad DECIMAL(15,2) NULL,
  imp_netoconivaxcantidad DECIMAL(15,2) NULL,
  imp_netoxcantidad DECIMAL(15,2) NULL,
  imp_unitario DECIMAL(15,2) NULL,
  nro_item INT NULL,
  por_alicuota DECIMAL(15,2) NULL,
  por_descuento DECIMAL(15,2) NULL,
  descripcion VARCHAR(250) NULL,
  id_tipoalicuota INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_comprobantedetalle)
) ENGINE=InnoDB;

CREATE TABLE comprobantesemitidos (
  id_comprobanteemitido INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  afip_cae VARCHAR(250) NULL,
  afip_codigobarras VARCHAR(250) NULL,
  afip_fechavencimiento VARCHAR(8) NULL,
  ciudad VARCHAR(250) NULL,
  codigopostal VARCHAR(250) NULL,
  direccion VARCHAR(250) NULL,
  fecha_emision DATETIME NULL,
  id_comprobantecancela INT NULL,
  id_provincia INT NULL,
  id_puesto INT NULL,
  id_tipocomprobante INT NULL,
  id_tipodocumento INT NULL,
  id_tiporesponsable INT NULL,
  imp_alicuota DECIMAL(15,2) NULL,
  imp_bruto DECIMAL(15,2) NULL,
  imp_descuento DECIMAL(15,2) NULL,
  imp_neto DECIMAL(15,2) NULL,
  leyendaadicional TEXT NULL,
  localidad VARCHAR(250) NULL,
  nombre VARCHAR(250) NULL,
  nrodocumento VARCHAR(250) NULL,
  nro_comprobante INT NULL,
  por_descuento DECIMAL(15,2) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_comprobanteemitido)
) ENGINE=InnoDB;

CREATE TABLE comprobantesformaspagos (
  id_comprobanteformapago INT NOT NULL AUTO_INCREMENT,
  fecha_vencimiento DATETIME NULL,
  id_comprobanteemitido INT NULL,
  id_cuentacorriente INT NULL,
  id_liquidacion INT NULL,
  id_tipoformapago INT NULL,
  importe DECIMAL(15,2) NULL,
  imp_saldo DECIMAL(15,2) NULL,
  nro_cuota INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_comprobanteformapago)
) ENGINE=InnoDB;

CREATE TABLE comprobantesrecibosdetalles (
  id_comprobanterecibodetalle INT NOT NULL AUTO_INCREMENT,
  id_comprobantecancelado INT NULL,
  id_comprobanteemitido INT NULL,
  importe DECIMAL(15,2) NULL,
  imp_cancelado DECIMAL(15,2) NULL,
  nro_comprobantecancelado INT NULL,
  nro_item INT NULL,
  tipocomprobantecancelado VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_comprobanterecibodetalle)
) ENGINE=InnoDB;

CREATE TABLE conceptos (
  id_concepto INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  id_grupoconcepto INT NULL,
  id_tipoconcepto INT NULL,
  id_tipomoneda INT NULL,
  imp_unitario DECIMAL(15,2) NULL,
  activo VARCHAR(1) NULL,
  id_tipounidad INT NULL,
  cant_unidades INT NULL,
  usa_importecalculado VARCHAR(1) NULL,
  id_tipoalicuota INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_concepto)
) ENGINE=InnoDB;

CREATE TABLE correoscuentas (
  id_correocuenta INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  direccion VARCHAR(250) NULL,
  firma TEXT NULL,
  id_usuario INT NULL,
  password VARBINARY(255) NULL,
  puerto INT NULL,
  smtp VARCHAR(250) NULL,
  ssl_activo VARCHAR(1) NULL,
  usuario VARCHAR(250) NULL,
  activo VARCHAR(1) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_correocuenta)
) ENGINE=InnoDB AUTO_INCREMENT=500001;

CREATE TABLE cpcc (
  id_cpcc INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_cpcc)
) ENGINE=InnoDB;

CREATE TABLE cpcc_subtitulos (
  id_cpcc_subtitulo INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  id_cpcc_titulo INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_cpcc_subtitulo)
) ENGINE=InnoDB;

CREATE TABLE cpcc_titulos (
  id_cpcc_titulo INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_cpcc_titulo)
) ENGINE=InnoDB;

CREATE TABLE cuentascorrientes (
  id_cuentacorriente INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  id_persona INT NULL,
  imp_limite DECIMAL(15,2) NULL,
  por_adicional DECIMAL(15,2) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_cuentacorriente)
) ENGINE=InnoDB;

CREATE TABLE datosadjuntos (
  id_datoadjunto INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  id_persona INT NULL,
  path_archivo VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_datoadjunto)
) ENGINE=InnoDB;

CREATE TABLE datosadjuntosblob (
  id_datoadjuntoblob INT(11) NOT NULL auto_increment,
  id_persona INT(11) NOT NULL,
  descripcion TEXT,
  nombre VARCHAR(45) NOT NULL,
  archivoblob MEDIUMBLOB NOT NULL,
  pagesetting TEXT NOT NULL,
  tipo_archivo VARCHAR(250) NOT NULL,
  mar_seleccionado VARCHAR(1) NOT NULL DEFAULT 'N',
  tamano DOUBLE NOT NULL,
  aud_fec_alta datetime NOT NULL,
  aud_usuario_alta varchar(45) NOT NULL,
  aud_fec_modif datetime NOT NULL,
  aud_usuario_modif varchar(45) NOT NULL,
  PRIMARY KEY (id_datoadjuntoblob),
  KEY datosadjuntosblob (id_persona),
  CONSTRAINT datosadjuntosblob FOREIGN KEY (id_persona) REFERENCES personas (id_persona)
) ENGINE=InnoDB;

CREATE TABLE datoslaborales (
  id_persona INT NOT NULL,
  cuit VARCHAR(250) NULL,
  empresa VARCHAR(250) NULL,
  id_profesion INT NULL,
  id_relacionlaboral INT NULL,
  id_tiporesponsable INT NULL,
  ingresosbrutos VARCHAR(250) NULL,
  matricula_profesional VARCHAR(250) NULL,
  nro_beneficiario VARCHAR(250) NULL,
  observaciones TEXT NULL,
  regimen VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_persona)
) ENGINE=InnoDB;

CREATE TABLE datospersonales (
  id_persona INT NOT NULL,
  ciudad VARCHAR(250) NULL,
  codigopostal VARCHAR(250) NULL,
  direccion VARCHAR(250) NULL,
  fax VARCHAR(250) NULL,
  fechanacimiento DATE NULL,
  id_estadocivil INT NULL,
  id_pais INT NULL,
  id_provincia INT NULL,
  id_tipodocumento INT NULL,
  localidad VARCHAR(250) NULL,
  mail VARCHAR(250) NULL,
  nombre VARCHAR(250) NULL,
  nombreconyuge VARCHAR(250) NULL,
  nombremadre VARCHAR(250) NULL,
  nombrepadre VARCHAR(250) NULL,
  nrodocumento VARCHAR(250) NULL,
  sexo VARCHAR(1) NULL,
  telefono VARCHAR(250) NULL,
  telefonoadicional VARCHAR(250) NULL,
  tipopersona VARCHAR(1) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_persona)
) ENGINE=InnoDB;

CREATE TABLE defnodos (
  id_nodo INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_nodo)
) ENGINE=InnoDB;

CREATE TABLE defnodoscampos (
  id_nodocampo INT NOT NULL AUTO_INCREMENT,
  condicion TEXT NULL,
  id_nodo INT NULL,
  nombre_campo VARCHAR(250) NULL,
  orden INT NULL,
  tabla VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_nodocampo)
) ENGINE=InnoDB;

CREATE TABLE deftablas (
  id_tabla INT NOT NULL AUTO_INCREMENT,
  nombre_tabla VARCHAR(250) NULL,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tabla)
) ENGINE=InnoDB;

CREATE TABLE deftablascampos (
  id_tablacampo INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  filas_maximo INT NULL,
  id_tabla INT NULL,
  largo_minimo INT NULL,
  nombre_campo VARCHAR(100) NULL,
  orden INT NULL,
  titulo VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tablacampo)
) ENGINE=InnoDB;

CREATE TABLE diasferiados (
  id_diaferiado INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  fecha DATE NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_diaferiado)
) ENGINE=InnoDB AUTO_INCREMENT=500001;

CREATE TABLE estadosciviles (
  id_estadocivil INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_estadocivil)
) ENGINE=InnoDB;

CREATE TABLE estadoseventos (
  id_estado INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_estado)
) ENGINE=InnoDB;

CREATE TABLE estadosexpedientes (
  id_estado INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  activo VARCHAR(1) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_estado)
) ENGINE=InnoDB;

CREATE TABLE estadospruebas (
  id_estadoprueba INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_estadoprueba)
) ENGINE=InnoDB;

CREATE TABLE eventos (
  id_evento INT NOT NULL AUTO_INCREMENT,
  archivoblob MEDIUMBLOB NULL,
  descripcion TEXT NULL,
  descripcionblob TEXT NULL,
  diacompleto VARCHAR(1) NULL,
  evento VARCHAR(250) NULL,
  fechahora_fin DATETIME NULL,
  fechahora_inicio DATETIME NULL,
  id_dependencia INT NULL,
  id_estado INT NULL,
  id_usuario INT NULL,
  importancia INT NULL,
  nombreblob VARCHAR(45) NULL,
  pagesettingblob TEXT NULL,
  path_archivo VARCHAR(250) NULL,
  privado VARCHAR(1) NULL,
  tamanoblob DOUBLE NULL,
  tipo_archivoblob VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_evento)
) ENGINE=InnoDB;

CREATE TABLE eventosdependencias (
  id_dependencia INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_dependencia)
) ENGINE=InnoDB;

CREATE TABLE expedientesaccesos (
  id_expediente INT NOT NULL,
  id_usuario INT NOT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_expediente, id_usuario)
) ENGINE=InnoDB;

CREATE TABLE expedientesactuaciones (
  id_expedienteactuacion INT NOT NULL AUTO_INCREMENT,
  agendar VARCHAR(1) NULL,
  archivoblob MEDIUMBLOB NULL,
  descripcion TEXT NULL,
  descripcionblob TEXT NULL,
  fecha DATE NULL,
  fecha_vence DATE NULL,
  fojas VARCHAR(250) NULL,
  id_evento INT NULL,
  id_expediente INT NULL,
  id_tipoactividad INT NULL,
  id_tipoexpediente INT NULL,
  mar_seleccionado VARCHAR(1) NOT NULL DEFAULT 'N',
  nombreblob VARCHAR(45) NULL,
  numeroinstancia INT NULL,
  observaciones TEXT NULL,
  pagesettingblob TEXT NULL,
  path_archivo VARCHAR(250) NULL,
  resolucion TEXT NULL,
  tamanoblob DOUBLE NULL,
  tipo_archivoblob VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_expedienteactuacion)
) ENGINE=InnoDB;

CREATE TABLE expedientesadjuntos (
  id_expedienteadjunto INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  id_expediente INT NULL,
  path_archivo VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_expedienteadjunto)
) ENGINE=InnoDB;

CREATE TABLE expedientesadjuntosblob (
  id_expedienteadjuntoblob INT(11) NOT NULL auto_increment,
  id_expediente INT(11) NOT NULL,
  descripcion TEXT,
  nombre VARCHAR(45) NOT NULL,
  archivoblob MEDIUMBLOB NOT NULL,
  pagesetting TEXT NOT NULL,
  tipo_archivo VARCHAR(250) NOT NULL,
  mar_seleccionado VARCHAR(1) NOT NULL DEFAULT 'N',
  tamano DOUBLE NOT NULL,
  aud_fec_alta datetime NOT NULL,
  aud_usuario_alta varchar(45) NOT NULL,
  aud_fec_modif datetime NOT NULL,
  aud_usuario_modif varchar(45) NOT NULL,
  PRIMARY KEY (id_expedienteadjuntoblob),
  KEY expedientesadjuntosblob_1 (id_expediente),
  CONSTRAINT expedientesadjuntosblob_1 FOREIGN KEY (id_expediente) REFERENCES expedientes (id_expediente)
) ENGINE=InnoDB;

CREATE TABLE expedientesconceptos (
  id_expedienteconcepto INT NOT NULL AUTO_INCREMENT,
  cantidad DECIMAL(15,2) NULL,
  estado VARCHAR(1) NULL,
  id_comprobanteemitido INT NULL,
  id_concepto INT NULL,
  id_expediente INT NULL,
  id_tipoalicuota INT NULL,
  imp_alicuotaxcantidad DECIMAL(15,2) NULL,
  imp_descuento DECIMAL(15,2) NULL,
  imp_descuentoxcantidad DECIMAL(15,2) NULL,
  imp_neto DECIMAL(15,2) NULL,
  imp_netoconivaxcantidad DECIMAL(15,2) NULL,
  imp_netoxcantidad DECIMAL(15,2) NULL,
  imp_unitario DECIMAL(15,2) NULL,
  observaciones TEXT NULL,
  por_alicuota DECIMAL(15,2) NULL,
  por_descuento DECIMAL(15,2) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_expedienteconcepto)
) ENGINE=InnoDB;

CREATE TABLE expedientesdomicilios (
  id_expedientedomicilio INT NOT NULL AUTO_INCREMENT,
  ciudad VARCHAR(250) NULL,
  codigopostal VARCHAR(250) NULL,
  direccion VARCHAR(250) NULL,
  id_expediente INT NULL,
  id_expedienteparte INT NULL,
  id_provincia INT NULL,
  id_tipodomicilio INT NULL,
  localidad VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_expedientedomicilio)
) ENGINE=InnoDB;

CREATE TABLE expedientesetiquetas (
  id_expedienteetiqueta INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  id_expediente INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_expedienteetiqueta)
) ENGINE=InnoDB;

CREATE TABLE expedientespartes (
  id_expedienteparte INT NOT NULL AUTO_INCREMENT,
  id_expediente INT NULL,
  id_persona INT NULL,
  id_tipoparte INT NULL,
  observaciones TEXT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_expedienteparte)
) ENGINE=InnoDB;

CREATE TABLE expedientespruebas (
  id_expedienteprueba INT NOT NULL AUTO_INCREMENT,
  archivoblob MEDIUMBLOB NULL,
  descripcion TEXT NULL,
  descripcionblob TEXT NULL,
  fecha_acreditacion DATETIME NULL,
  fecha_diligencia DATETIME NULL,
  fecha_notificacion DATETIME NULL,
  fojas VARCHAR(45) NULL,
  id_estadoprueba INT NULL,
  id_expediente INT NULL,
  id_persona INT NULL,
  id_tipocategoriaprueba INT NULL,
  id_tipoprueba INT NULL,
  nombreblob VARCHAR(45) NULL,
  notifica VARCHAR(1) NULL,
  pagesettingblob TEXT NULL,
  path_archivo VARCHAR(250) NULL,
  tamanoblob DOUBLE NULL,
  tipo_archivoblob VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_expedienteprueba)
) ENGINE=InnoDB;

CREATE TABLE expedientespruebasfechas (
  id_expedientepruebafecha INT NOT NULL AUTO_INCREMENT,
  agendar VARCHAR(1) NULL,
  fechahora DATETIME NULL,
  id_evento INT NULL,
  id_expedienteprueba INT NULL,
  id_tipofecha INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_expedientepruebafecha)
) ENGINE=InnoDB;

CREATE TABLE expedientesradicaciones (
  id_expedienteradicacion INT NOT NULL AUTO_INCREMENT,
  id_expediente INT NULL,
  id_oficinajudicial INT NULL,
  numeroexpediente VARCHAR(250) NULL,
  numeroinstancia INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_expedienteradicacion)
) ENGINE=InnoDB;

CREATE TABLE expedientestareas (
  id_expedientetarea int(11) NOT NULL auto_increment,
  id_expediente int(11) NOT NULL,
  id_usuario int(11) NOT NULL,
  id_estadotarea int(11) NOT NULL,
  asunto varchar(200) NOT NULL,
  fecha_inicio date NOT NULL,
  fecha_fin date NOT NULL,
  prioridad int(11) NOT NULL,
  por_realizado int(11) NOT NULL,
  descripcion text,
  horasasignadas int(11) NOT NULL,
  horasrealizadas int(11) NOT NULL,
  facturacion text,
  privada varchar(1) NOT NULL,
  fecha_diligencia datetime NULL,
  fecha_notificacion datetime NULL,
  fecha_acreditacion datetime NULL,
  fojas varchar(45) NULL,
  aud_fec_alta datetime NOT NULL,
  aud_usuario_alta varchar(45) NOT NULL,
  aud_fec_modif datetime NOT NULL,
  aud_usuario_modif varchar(45) NOT NULL,
  PRIMARY KEY (id_expedientetarea),
  KEY expedientestareas_1 (id_usuario),
  KEY expedientestareas_2 (id_expediente),
  KEY expedientestareas_3 (id_estadotarea),
  CONSTRAINT expedientestareas_1 FOREIGN KEY (id_usuario) REFERENCES accusuarios (id_usuario),
  CONSTRAINT expedientestareas_2 FOREIGN KEY (id_expediente) REFERENCES expedientes (id_expediente),
  CONSTRAINT expedientestareas_3 FOREIGN KEY (id_estadotarea) REFERENCES estadostareas (id_estadotarea)
) ENGINE=InnoDB;

CREATE TABLE expedientesubicacion (
  id_expediente INT NOT NULL,
  carpeta VARCHAR(250) NULL,
  fichero VARCHAR(250) NULL,
  numero VARCHAR(250) NULL,
  observaciones TEXT NULL,
  seccion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_expediente)
) ENGINE=InnoDB;

CREATE TABLE formulas (
  id_formula INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  formula TEXT NULL,
  variables TEXT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_formula)
) ENGINE=InnoDB;

CREATE TABLE formulasporgrupo (
  id_formulaporgrupo INT NOT NULL AUTO_INCREMENT,
  id_formula INT NULL,
  id_grupoformula INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_formulaporgrupo)
) ENGINE=InnoDB;

CREATE TABLE ftp (
  id_ftp INT NOT NULL AUTO_INCREMENT,
  clave VARCHAR(250) NULL,
  descripcion VARCHAR(250) NULL,
  direccion VARCHAR(250) NULL,
  usuario VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_ftp)
) ENGINE=InnoDB;

CREATE TABLE fuentes (
  id_fuente INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  id_subfuentede INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_fuente)
) ENGINE=InnoDB;

CREATE TABLE fuentesadjuntos (
  id_fuenteadjunto INT NOT NULL AUTO_INCREMENT,
  descripcion TEXT NULL,
  id_fuentetexto INT NULL,
  path_archivo VARCHAR(250) NULL,
  tamano DOUBLE NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_fuenteadjunto)
) ENGINE=InnoDB;

CREATE TABLE fuentestextos (
  id_fuentetexto INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  autor VARCHAR(250) NULL,
  fallos TEXT NULL,
  fecha DATE NULL,
  id_fuente INT NULL,
  texto TEXT NULL,
  titulo VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_fuentetexto)
) ENGINE=InnoDB;

CREATE TABLE fueros (
  id_fuero INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_fuero)
) ENGINE=InnoDB;

CREATE TABLE gruposconceptos (
  id_grupoconcepto INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_grupoconcepto)
) ENGINE=InnoDB;

CREATE TABLE gruposformulas (
  id_grupoformula INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_grupoformula)
) ENGINE=InnoDB;

CREATE TABLE gruposprocesos (
  id_grupoproceso INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_grupoproceso)
) ENGINE=InnoDB;

CREATE TABLE grupospublicaciones (
  id_grupopublicacion INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_grupopublicacion)
) ENGINE=InnoDB;

CREATE TABLE jurisdicciones (
  id_jurisdiccion INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  descripcion VARCHAR(250) NULL,
  id_provincia INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_jurisdiccion)
) ENGINE=InnoDB;

CREATE TABLE juzgados (
  id_juzgado INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_juzgado)
) ENGINE=InnoDB;

CREATE TABLE licencia (
  id_licencia INT NOT NULL,
  codigocontrol VARCHAR(250) NULL,
  codigoverificador VARCHAR(250) NULL,
  descripcion VARCHAR(250) NULL,
  fechavencimiento VARCHAR(8) NULL,
  txt TEXT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_licencia)
) ENGINE=InnoDB;

CREATE TABLE liquidaciones (
  id_liquidacion INT NOT NULL AUTO_INCREMENT,
  id_cuentacorriente INT NULL,
  importe DECIMAL(15,2) NULL,
  imp_saldo DECIMAL(15,2) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_liquidacion)
) ENGINE=InnoDB;

CREATE TABLE notas (
  id_nota INT NOT NULL AUTO_INCREMENT,
  descripcion TEXT NULL,
  id_usuario INT NULL,
  marca VARCHAR(1) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_nota)
) ENGINE=InnoDB;

CREATE TABLE oficinasjudiciales (
  id_oficinajudicial INT NOT NULL AUTO_INCREMENT,
  id_fuero INT NULL,
  id_jurisdiccion INT NULL,
  id_juzgado INT NULL,
  nominacion VARCHAR(250) NULL,
  subnominacion VARCHAR(250) NULL,
  direccion VARCHAR(250) NULL,
  codigopostal VARCHAR(250) NULL,
  telefono VARCHAR(250) NULL,
  fax VARCHAR(250) NULL,
  mail VARCHAR(250) NULL,
  contacto VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_oficinajudicial)
) ENGINE=InnoDB;

CREATE TABLE paises (
  id_pais INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_pais)
) ENGINE=InnoDB;

CREATE TABLE parametrosgenerales (
  id_parametro INT NOT NULL,
  descripcion VARCHAR(250) NULL,
  tipodato VARCHAR(45) NULL,
  valor VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_parametro)
) ENGINE=InnoDB;

CREATE TABLE plantillasdocumentos (
  id_plantilla INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  actualizar VARCHAR(1) NULL,
  archivo VARCHAR(250) NULL,
  archivoblob MEDIUMBLOB NULL,
  codigoplantilla VARCHAR(250) NULL,
  descripcion VARCHAR(250) NULL,
  nombre VARCHAR(250) NULL,
  pagesetting TEXT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_plantilla)
) ENGINE=InnoDB AUTO_INCREMENT=500001;

CREATE TABLE profesiones (
  id_profesion INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_profesion)
) ENGINE=InnoDB;

CREATE TABLE propietario (
  id_propietario INT NOT NULL AUTO_INCREMENT,
  ciudad VARCHAR(250) NULL,
  codigopostal VARCHAR(250) NULL,
  cuit VARCHAR(250) NULL,
  direccion VARCHAR(250) NULL,
  fecha_inicioactividades DATE NULL,
  id_provincia INT NULL,
  id_tiporesponsable INT NULL,
  ingresosbrutos VARCHAR(250) NULL,
  localidad VARCHAR(250) NULL,
  mail VARCHAR(250) NULL,
  nombre VARCHAR(250) NULL,
  telefono VARCHAR(250) NULL,
  tipopersona VARCHAR(1) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_propietario)
) ENGINE=InnoDB;

CREATE TABLE provincias (
  id_provincia INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  id_pais INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_provincia)
) ENGINE=InnoDB;

CREATE TABLE publicaciones (
  id_publicacion INT NOT NULL AUTO_INCREMENT,
  archivo VARCHAR(250) NULL,
  fecha_actualizacion DATETIME NULL,
  fecha_publicacion DATE NULL,
  id_tipopublicacion INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_publicacion)
) ENGINE=InnoDB;

CREATE TABLE puestos (
  id_puesto INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  inscripto_afip VARCHAR(1) NULL,
  activo VARCHAR(1) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_puesto)
) ENGINE=InnoDB;

CREATE TABLE relacioneslaborales (
  id_relacionlaboral INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_relacionlaboral)
) ENGINE=InnoDB;

CREATE TABLE tipos (
  id_tipo INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipo)
) ENGINE=InnoDB;

CREATE TABLE tiposactividades (
  id_tipoactividad INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  articulo VARCHAR(250) NULL,
  can_dias_vence INT NULL,
  descripcion VARCHAR(250) NULL,
  id_cpcc INT NULL,
  id_cpcc_subtitulo INT NULL,
  tipo_dias_vence INT NULL,
  id_cpcc_titulo INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipoactividad)
) ENGINE=InnoDB;

CREATE TABLE tiposalicuotas (
  id_tipoalicuota INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  por_alicuota DECIMAL(15,2) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipoalicuota)
) ENGINE=InnoDB;

CREATE TABLE tiposcategoriaspruebas (
  id_tipocategoriaprueba INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipocategoriaprueba)
) ENGINE=InnoDB;

CREATE TABLE tiposcomprobantes (
  id_tipocomprobante INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  afip_valida VARCHAR(1) NULL,
  archivo_plantilla VARCHAR(250) NULL,
  can_copias INT NULL,
  coe_caja INT NULL,
  coe_ctacte INT NULL,
  descripcion VARCHAR(250) NULL,
  fecha_vencimiento DATE NULL,
  id_afiptipocomprobante INT NULL,
  id_puesto INT NULL,
  id_tipo INT NULL,
  id_tipocomprobante_anula INT NULL,
  imprime VARCHAR(1) NULL,
  imp_maximo DECIMAL(15,2) NULL,
  letra VARCHAR(1) NULL,
  leyendaadicional TEXT NULL,
  nro_ultimoemitido INT NULL,
  plazo_anulacion INT NULL,
  subdiario VARCHAR(45) NULL,
  titulo VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipocomprobante)
) ENGINE=InnoDB;

CREATE TABLE tiposcomprobantesreferencias (
  id_tipocomprobantereferencia INT NOT NULL AUTO_INCREMENT,
  id_tipo INT NULL,
  id_tiporesponsable_emisor INT NULL,
  id_tiporesponsable_receptor INT NULL,
  letra VARCHAR(1) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipocomprobantereferencia)
) ENGINE=InnoDB;

CREATE TABLE tiposconceptos (
  id_tipoconcepto INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipoconcepto)
) ENGINE=InnoDB;

CREATE TABLE tiposdocumentos (
  id_tipodocumento INT NOT NULL AUTO_INCREMENT,
  abreviatura VARCHAR(250) NULL,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipodocumento)
) ENGINE=InnoDB;

CREATE TABLE tiposdomicilios (
  id_tipodomicilio INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipodomicilio)
) ENGINE=InnoDB;

CREATE TABLE tiposexpedientes (
  id_tipoexpediente INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipoexpediente)
) ENGINE=InnoDB;

CREATE TABLE tiposfechas (
  id_tipofecha INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  diacompleto VARCHAR(1) NULL,
  id_tipoprueba INT NULL,
  permiteagendar VARCHAR(1) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipofecha)
) ENGINE=InnoDB;

CREATE TABLE tiposformaspagos (
  id_tipoformapago INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipoformapago)
) ENGINE=InnoDB;

CREATE TABLE tipospartes (
  id_tipoparte INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipoparte)
) ENGINE=InnoDB;

CREATE TABLE tiposplantillas (
  id_tipoplantilla INT NOT NULL AUTO_INCREMENT,
  codigoplantilla VARCHAR(250) NULL,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipoplantilla)
) ENGINE=InnoDB;

CREATE TABLE tiposprocesos (
  id_tipoproceso INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  descripcion VARCHAR(250) NULL,
  id_grupoproceso INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipoproceso)
) ENGINE=InnoDB;

CREATE TABLE tipospruebas (
  id_tipoprueba INT NOT NULL AUTO_INCREMENT,
  activo VARCHAR(1) NULL,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipoprueba)
) ENGINE=InnoDB;

CREATE TABLE tipospublicaciones (
  id_tipopublicacion INT NOT NULL AUTO_INCREMENT,
  archivoxml VARCHAR(250) NULL,
  descripcion VARCHAR(250) NULL,
  id_grupopublicacion INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipopublicacion)
) ENGINE=InnoDB;

CREATE TABLE tiposresponsables (
  id_tiporesponsable INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tiporesponsable)
) ENGINE=InnoDB;

CREATE TABLE tiposunidades (
  id_tipounidad INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(250) NULL,
  valor DECIMAL(15,2) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_tipounidad)
) ENGINE=InnoDB;

CREATE TABLE version (
  id_version INT NOT NULL,
  build INT NULL,
  descripcion VARCHAR(250) NULL,
  major INT NULL,
  minor INT NULL,
  revision INT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_version)
) ENGINE=InnoDB;

-- ---------------------------------------------------------------------------------------------------
-- Rows the program needs
-- ---------------------------------------------------------------------------------------------------

-- Version: the state left by cseUpdate.fcnPQ312690_4156156, so no upgrade step runs.

INSERT INTO version (id_version, descripcion, major, minor, build, revision, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'Version 4.15.6.156', 4, 15, 6, 156, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

-- Fixed lists the screens choose from.

INSERT INTO paises (id_pais, descripcion, activo, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'ARGENTINA', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'URUGUAY', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 'CHILE', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 'PARAGUAY', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (5, 'BOLIVIA', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (6, 'BRASIL', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO provincias (id_provincia, id_pais, descripcion, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 1, 'CIUDAD AUTONOMA DE BUENOS AIRES', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 1, 'BUENOS AIRES', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 1, 'CATAMARCA', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 1, 'CHACO', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (5, 1, 'CHUBUT', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (6, 1, 'CORDOBA', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (7, 1, 'CORRIENTES', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (8, 1, 'ENTRE RIOS', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (9, 1, 'FORMOSA', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (10, 1, 'JUJUY', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (11, 1, 'LA PAMPA', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (12, 1, 'LA RIOJA', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (13, 1, 'MENDOZA', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (14, 1, 'MISIONES', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (15, 1, 'NEUQUEN', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (16, 1, 'RIO NEGRO', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (17, 1, 'SALTA', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (18, 1, 'SAN JUAN', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (19, 1, 'SAN LUIS', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (20, 1, 'SANTA CRUZ', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (21, 1, 'SANTA FE', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (22, 1, 'SANTIAGO DEL ESTERO', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (23, 1, 'TIERRA DEL FUEGO', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (24, 1, 'TUCUMAN', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (25, 2, 'MONTEVIDEO', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (26, 3, 'REGION METROPOLITANA', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

-- Ids of tiposresponsables, tiposdocumentos, afiptiposcomprobantes and tiposalicuotas are the AFIP codes the invoicing sends.

INSERT INTO tiposresponsables (id_tiporesponsable, descripcion, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'IVA RESPONSABLE INSCRIPTO', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 'IVA SUJETO EXENTO', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (5, 'CONSUMIDOR FINAL', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (6, 'RESPONSABLE MONOTRIBUTO', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO tiposdocumentos (id_tipodocumento, abreviatura, descripcion, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (80, 'CUIT', 'C.U.I.T.', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (86, 'CUIL', 'C.U.I.L.', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (89, 'LE', 'LIBRETA DE ENROLAMIENTO', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (90, 'LC', 'LIBRETA CIVICA', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (94, 'PAS', 'PASAPORTE', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (96, 'DNI', 'D.N.I.', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (99, 'S/I', 'SIN IDENTIFICAR', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO estadosciviles (id_estadocivil, descripcion) VALUES
  (1, 'SOLTERO/A'),
  (2, 'CASADO/A'),
  (3, 'DIVORCIADO/A'),
  (4, 'VIUDO/A'),
  (5, 'UNION CONVIVENCIAL');

INSERT INTO categorias (id_categoria, descripcion, activo, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'CLIENTE', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'CONTRARIA', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 'TESTIGO', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 'PERITO', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (5, 'PROVEEDOR', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO tiposcategoriaspruebas (id_tipocategoriaprueba, descripcion, activo, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'PROPIA', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'DE LA CONTRARIA', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 'COMUN', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO tiposexpedientes (id_tipoexpediente, descripcion, activo, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'PRINCIPAL', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'INCIDENTE', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 'CAUTELAR', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 'EJECUCION DE SENTENCIA', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO tiposdomicilios (id_tipodomicilio, descripcion, activo, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'REAL', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'LEGAL', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 'CONSTITUIDO', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 'PROCESAL ELECTRONICO', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (5, 'LABORAL', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO estadoseventos (id_estado, descripcion, activo, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'PENDIENTE', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'REALIZADO', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 'POSTERGADO', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 'CANCELADO', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO estadospruebas (id_estadoprueba, descripcion, activo, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'OFRECIDA', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'PROVEIDA', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 'PRODUCIDA', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 'DESISTIDA', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (5, 'DENEGADA', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO estadosexpedientes (id_estado, descripcion, activo, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'EN TRAMITE', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'PARALIZADO', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 'ARCHIVADO', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 'FINALIZADO', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

-- The five states cseUpdate.fcnPQ34540_36648 seeds when it creates estadostareas.

INSERT INTO estadostareas (id_estadotarea, descripcion, activo, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'SIN INICIAR', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'EN CURSO', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 'COMPLETADA', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 'CANCELADA', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (5, 'EN PAUSA', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO eventosdependencias (id_dependencia, descripcion, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'AGENDA', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'EXPEDIENTES', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 'FACTURACION', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

-- tipos: cseFacturador.Identificador (1 fiscal, 2 no fiscal, 3 recibo cta. cte.); tiposformaspagos: 1 contado, 2 cuenta corriente as the invoicing writes them.

INSERT INTO tipos (id_tipo, descripcion, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'FISCAL', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'NO FISCAL', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 'RECIBO CTA. CTE.', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO tiposformaspagos (id_tipoformapago, descripcion, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'CONTADO', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'CUENTA CORRIENTE', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO tiposcomprobantesreferencias (id_tipocomprobantereferencia, id_tipo, letra, id_tiporesponsable_emisor, id_tiporesponsable_receptor, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 1, 'A', 1, 1, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 1, 'B', 1, 4, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 1, 'B', 1, 5, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 1, 'B', 1, 6, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (5, 1, 'C', 6, 1, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (6, 1, 'C', 6, 4, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (7, 1, 'C', 6, 5, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (8, 1, 'C', 6, 6, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (9, 1, 'C', 4, 1, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (10, 1, 'C', 4, 4, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (11, 1, 'C', 4, 5, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (12, 1, 'C', 4, 6, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO afiptiposcomprobantes (id_afiptipocomprobante, descripcion, activo, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'FACTURA A', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'NOTA DE DEBITO A', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 'NOTA DE CREDITO A', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (6, 'FACTURA B', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (7, 'NOTA DE DEBITO B', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (8, 'NOTA DE CREDITO B', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (11, 'FACTURA C', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (12, 'NOTA DE DEBITO C', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (13, 'NOTA DE CREDITO C', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO tiposalicuotas (id_tipoalicuota, descripcion, por_alicuota, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (3, 'IVA 0%', 0, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 'IVA 10,5%', 10.5, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (5, 'IVA 21%', 21, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (6, 'IVA 27%', 27, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO gruposprocesos (id_grupoproceso, descripcion, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'CIVIL Y COMERCIAL', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'LABORAL', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 'FAMILIA', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 'PENAL', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

-- Owner (read at start; the CUIT is 11 digits with a valid check digit).

INSERT INTO propietario (id_propietario, nombre, direccion, codigopostal, localidad, ciudad, id_provincia, telefono, mail, cuit, tipopersona, id_tiporesponsable, ingresosbrutos, fecha_inicioactividades, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'ESTUDIO JURIDICO DEMO', 'AV. CORRIENTES 1234', 'C1043AAZ', 'SAN NICOLAS', 'BUENOS AIRES', 1, '011-4000-0000', 'estudio@localhost', '20123456786', 'F', 1, '901-123456-7', '2020-01-01', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

-- General parameters: 1 publication numbering (N), 2 mail on exceptions (N), 4 id of the AFIP web-service row.

INSERT INTO parametrosgenerales (id_parametro, descripcion, valor, tipodato, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'USA NUMERACION DE PUBLICACION', 'N', 'S/N', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'ENVIA MAIL DE EXCEPCIONES', 'N', 'S/N', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 'ID DEL WEB SERVICE AFIP', '1', 'ENTERO', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

-- AFIP web service pointing at this machine; the file names are relative to the Afip folder.

INSERT INTO afipwebservice (id_afipwebservice, descripcion, urlwsaa, urlwsww, archivo_certificado, archivo_claveprivada, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'AFIP LOCAL', 'http://127.0.0.1/wsaa/LoginCms', 'http://127.0.0.1/wsfev1/service.asmx', 'certificado.crt', 'clave.key', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

-- User admin / admin, stored as cseUsuarios.fcnGuardarClaveEncriptada stores it.

INSERT INTO accusuarios (id_usuario, usuario, nombre_apellido, mail, activo, clave, clave_pdf, imagen, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'admin', 'ADMINISTRADOR', 'admin@localhost', 'S', AES_ENCRYPT('admin','AES_KEY_PLACEHOLDER'), AES_ENCRYPT('admin','AES_KEY_PLACEHOLDER'), NULL, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

-- Mail account 1 (errors, updates, password recovery): SMTP on this machine, port 2525, no SSL.

INSERT INTO correoscuentas (id_correocuenta, id_usuario, descripcion, direccion, smtp, puerto, usuario, password, firma, ssl_activo, activo, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 1, 'CUENTA LOCAL', 'torrotia@localhost', '127.0.0.1', 2525, 'torrotia', AES_ENCRYPT('torrotia','AES_KEY_PLACEHOLDER'), '', 'N', 'S', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

-- FTP 1 (updates) on this machine, port 2121. CLAVE holds text made by NetEncryptador.EncriptarCadena; it is left empty here.

INSERT INTO ftp (id_ftp, descripcion, direccion, usuario, clave, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'FTP LOCAL', 'ftp://127.0.0.1:2121/', 'anonymous', '', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

-- Kinds of publication an update file names by its first two digits (frmActualizacion handles 1 to 4), and their groups.

INSERT INTO grupospublicaciones (id_grupopublicacion, descripcion, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'LEGISLACION', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'CALENDARIO', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 'DOCUMENTOS', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO tipospublicaciones (id_tipopublicacion, descripcion, id_grupopublicacion, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'NORMAS', 1, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'TRATADOS', 1, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 'FERIADOS', 2, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 'PLANTILLAS', 3, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

-- Permissions: ACCPROCESOS.DESCRIPCION is matched (LIKE) against NetButton.ProcesoNombre by NetPermisos.BuscarAcceso;
-- the names are the RS_PROCESO_*_ABM constants and the navigation buttons. Profile 1 holds them all; user 1 has profile 1.

INSERT INTO accprocesos (id_proceso, descripcion, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'frmtiposdocumentos.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'frmPersonas.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 'frmexpedientes.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 'frmtiposprocesos.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (5, 'frmusuarios.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (6, 'frmplantillasdocumentos.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (7, 'frmtipospartes.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (8, 'frmtiposactividades.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (9, 'frmdiasferiados.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (10, 'frmestadosexpedientes.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (11, 'frmprofesiones.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (12, 'frmrelacioneslaborales.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (13, 'frmtipospruebas.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (14, 'frmusuariosperfilesprocesos.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (15, 'frmpropietario.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (16, 'frmjurisdicciones.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (17, 'frmfueros.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (18, 'frmjuzgados.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (19, 'frmoficinasjudiciales.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (20, 'frmformulas.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (21, 'frmgruposformulas.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (22, 'frmexpedientesformulas.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (23, 'frmcpcc.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (24, 'frmcpcc_titulos.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (25, 'frmcpcc_subtitulos.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (26, 'frmpaises.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (27, 'frmprovincias.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (28, 'frmftp.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (29, 'frmgruposconceptos.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (30, 'frmtiposconceptos.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (31, 'frmconceptos.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (32, 'frmarchivos.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (33, 'frmformulariosplantillas.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (34, 'frmformulariosedicion.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (35, 'frmtiposcomprobantes.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (36, 'frmpuestos.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (37, 'frmtiposunidades.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (38, 'frmtiposalicuotas.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (39, 'frmctasctes.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (40, 'frmafipwebservice.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (41, 'frmcomprobantesemitidos.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (42, 'frmctasctesliquidaciones.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (43, 'frmfuentes.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (44, 'frmcorreoscuentas.abm', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (45, 'btnActualizar', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (46, 'btnArchivos', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (47, 'btnBackup', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (48, 'btnCalendario', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (49, 'btnConceptos', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (50, 'btnDiasFeriados', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (51, 'btnDocumentos', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (52, 'btnEstadosExpedientes', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (53, 'btnEventos', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (54, 'btnExpedientes', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (55, 'btnFacturacion', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (56, 'btnFormularios', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (57, 'btnFormulas', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (58, 'btnFuentes', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (59, 'btnGrupos', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (60, 'btnOficinasJudiciales', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (61, 'btnPaises', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (62, 'btnPersonas', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (63, 'btnProfesiones', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (64, 'btnRelacionesLaborales', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (65, 'btnReportesExpedientes', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (66, 'btnReportesFacturacion', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (67, 'btnTiposActividades', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (68, 'btnTiposComprobantes', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (69, 'btnTiposDocumentos', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (70, 'btnTiposPartes', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (71, 'btnTiposProcesos', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (72, 'btnTiposPruebas', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (73, 'btnafip', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (74, 'btnctasctes', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO accperfiles (id_perfil, descripcion, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'ADMINISTRADOR', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO accperpro (id_repercoor, id_perfil, id_proceso, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 1, 1, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 1, 2, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 1, 3, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 1, 4, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (5, 1, 5, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (6, 1, 6, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (7, 1, 7, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (8, 1, 8, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (9, 1, 9, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (10, 1, 10, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (11, 1, 11, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (12, 1, 12, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (13, 1, 13, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (14, 1, 14, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (15, 1, 15, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (16, 1, 16, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (17, 1, 17, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (18, 1, 18, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (19, 1, 19, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (20, 1, 20, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (21, 1, 21, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (22, 1, 22, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (23, 1, 23, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (24, 1, 24, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (25, 1, 25, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (26, 1, 26, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (27, 1, 27, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (28, 1, 28, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (29, 1, 29, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (30, 1, 30, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (31, 1, 31, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (32, 1, 32, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (33, 1, 33, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (34, 1, 34, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (35, 1, 35, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (36, 1, 36, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (37, 1, 37, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (38, 1, 38, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (39, 1, 39, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (40, 1, 40, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (41, 1, 41, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (42, 1, 42, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (43, 1, 43, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (44, 1, 44, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (45, 1, 45, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (46, 1, 46, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (47, 1, 47, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (48, 1, 48, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (49, 1, 49, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (50, 1, 50, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (51, 1, 51, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (52, 1, 52, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (53, 1, 53, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (54, 1, 54, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (55, 1, 55, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (56, 1, 56, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (57, 1, 57, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (58, 1, 58, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (59, 1, 59, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (60, 1, 60, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (61, 1, 61, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (62, 1, 62, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (63, 1, 63, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (64, 1, 64, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (65, 1, 65, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (66, 1, 66, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (67, 1, 67, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (68, 1, 68, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (69, 1, 69, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (70, 1, 70, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (71, 1, 71, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (72, 1, 72, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (73, 1, 73, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (74, 1, 74, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO accpermisos (id_permiso, id_perfil, id_usuario, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 1, 1, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

-- Search boxes: cseParametros.pdmCargarOpcionesBusqueda offers DEFTABLASCAMPOS rows (ORDEN > 0, ACTIVO 'S') of the
-- table named by the form; NOMBRE_CAMPO goes into WHERE <campo> LIKE of that form's query (qualified only where a join
-- makes the bare name ambiguous).

INSERT INTO deftablas (id_tabla, nombre_tabla, descripcion, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 'ACCPROCESOS', 'PROCESOS', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 'BACKUP', 'COPIAS DE SEGURIDAD', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 'COMPROBANTESEMITIDOS', 'COMPROBANTES EMITIDOS', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 'CUENTASCORRIENTES', 'CUENTAS CORRIENTES', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (5, 'DEFNODOS', 'NODOS', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (6, 'FORMULAS', 'FORMULAS', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (7, 'FORMULASPORGRUPO', 'FORMULAS POR GRUPO', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (8, 'FUENTESTEXTOS', 'TEXTOS DE FUENTES', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (9, 'PERSONAS', 'PERSONAS', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (10, 'PLANTILLASDOCUMENTOS', 'PLANTILLAS DE DOCUMENTOS', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (11, 'PUBLICACIONES', 'PUBLICACIONES', '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

INSERT INTO deftablascampos (id_tablacampo, id_tabla, nombre_campo, titulo, orden, activo, largo_minimo, filas_maximo, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES
  (1, 1, 'DESCRIPCION', 'Descripción', 1, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (2, 1, 'ID_PROCESO', 'Código', 2, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (3, 2, 'DESCRIPCION', 'Descripción', 1, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (4, 2, 'PATH_ARCHIVO', 'Archivo', 2, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (5, 3, 'NOMBRE', 'Nombre', 1, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (6, 3, 'NRO_COMPROBANTE', 'Número', 2, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (7, 3, 'NRODOCUMENTO', 'Nro. documento', 3, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (8, 4, 'NOMBRE', 'Nombre', 1, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (9, 5, 'DESCRIPCION', 'Descripción', 1, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (10, 6, 'DESCRIPCION', 'Descripción', 1, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (11, 6, 'FORMULA', 'Fórmula', 2, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (12, 7, 'FORMULAS.DESCRIPCION', 'Fórmula', 1, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (13, 7, 'GRUPOSFORMULAS.DESCRIPCION', 'Grupo', 2, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (14, 8, 'TITULO', 'Título', 1, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (15, 8, 'AUTOR', 'Autor', 2, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (16, 8, 'TEXTO', 'Texto', 3, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (17, 8, 'FALLOS', 'Fallos', 4, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (18, 9, 'NOMBRE', 'Nombre', 1, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (19, 9, 'NRODOCUMENTO', 'Nro. documento', 2, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (20, 9, 'MAIL', 'Mail', 3, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (21, 9, 'CUIT', 'Cuit', 4, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (22, 10, 'NOMBRE', 'Nombre', 1, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (23, 10, 'ARCHIVO', 'Archivo', 2, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (24, 11, 'ARCHIVO', 'Archivo', 1, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion'),
  (25, 11, 'FECHA_PUBLICACION', 'Fecha publicación', 2, 'S', 0, 500, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');

-- Formulas applied to case files, and official form templates with their field layout.
CREATE TABLE IF NOT EXISTS expedientesformulas (
  id_expedienteformula INT NOT NULL AUTO_INCREMENT,
  id_expediente INT NOT NULL,
  descripcion VARCHAR(250) NULL,
  observaciones TEXT NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_expedienteformula),
  KEY expedientesformulas_1 (id_expediente)
) ENGINE=InnoDB;

CREATE TABLE IF NOT EXISTS expedientesdetallesformulas (
  id_expedientedetalleformula INT NOT NULL AUTO_INCREMENT,
  id_expedienteformula INT NOT NULL,
  descripcion VARCHAR(250) NULL,
  formula TEXT NULL,
  variables TEXT NULL,
  resultado VARCHAR(250) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_expedientedetalleformula),
  KEY expedientesdetallesformulas_1 (id_expedienteformula)
) ENGINE=InnoDB;

CREATE TABLE IF NOT EXISTS plantillasformularios (
  id_plantillaformulario INT NOT NULL AUTO_INCREMENT,
  nombre VARCHAR(250) NULL,
  descripcion VARCHAR(250) NULL,
  codigoplantilla VARCHAR(250) NULL,
  archivo_imagen VARCHAR(250) NULL,
  archivo_reporte VARCHAR(250) NULL,
  activo VARCHAR(1) NULL,
  actualizar VARCHAR(1) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_plantillaformulario)
) ENGINE=InnoDB;

CREATE TABLE IF NOT EXISTS esquemasplantillas (
  id_esquemaplantilla INT NOT NULL AUTO_INCREMENT,
  id_plantillaformulario INT NOT NULL,
  hoja INT NULL,
  tipo_campo VARCHAR(45) NULL,
  nombre VARCHAR(250) NULL,
  orden INT NULL,
  posicion VARCHAR(45) NULL,
  tamano INT NULL,
  maxlength INT NULL,
  es_requerido VARCHAR(1) NULL,
  activo VARCHAR(1) NULL,
  aud_fec_alta DATETIME NULL,
  aud_usuario_alta VARCHAR(45) NULL,
  aud_fec_modif DATETIME NULL,
  aud_usuario_modif VARCHAR(45) NULL,
  PRIMARY KEY (id_esquemaplantilla),
  KEY esquemasplantillas_1 (id_plantillaformulario)
) ENGINE=InnoDB;

-- Root of the tree of sources (cseFuentesBusquedas.pdmCargarTreeView starts at id 1).
INSERT INTO fuentes (id_fuente, descripcion, id_subfuentede, aud_fec_alta, aud_usuario_alta, aud_fec_modif, aud_usuario_modif) VALUES (1, 'FUENTES DEL DERECHO', 0, '2024/01/01 00:00:00','instalacion','2024/01/01 00:00:00','instalacion');
