-- MySQL dump 10.19  Distrib 10.11.x-MariaDB, for debian-linux-gnu (x86_64)
--
-- Base de datos: `lubricantes_obvevia`
-- ------------------------------------------------------
-- Server version	10.11.x-MariaDB

/*!40101 SET @OLD_CHARACTER_SET_CLIENT=@@CHARACTER_SET_CLIENT */;
/*!40101 SET @OLD_CHARACTER_SET_RESULTS=@@CHARACTER_SET_RESULTS */;
/*!40101 SET @OLD_COLLATION_CONNECTION=@@COLLATION_CONNECTION */;
/*!40101 SET NAMES utf8mb4 */;
/*!40103 SET @OLD_TIME_ZONE=@@TIME_ZONE */;
/*!40103 SET TIME_ZONE='+00:00' */;
/*!40014 SET @OLD_UNIQUE_CHECKS=@@UNIQUE_CHECKS, UNIQUE_CHECKS=0 */;
/*!40014 SET @OLD_FOREIGN_KEY_CHECKS=@@FOREIGN_KEY_CHECKS, FOREIGN_KEY_CHECKS=0 */;
/*!40101 SET @OLD_SQL_MODE=@@SQL_MODE, SQL_MODE='NO_AUTO_VALUE_ON_ZERO' */;
/*!40111 SET @OLD_SQL_NOTES=@@SQL_NOTES, SQL_NOTES=0 */;

--
-- Table structure for table `abonos`
--

DROP TABLE IF EXISTS `abonos`;
CREATE TABLE `abonos` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `tipo` text NOT NULL DEFAULT '',
  `idcliente` int(11) NOT NULL DEFAULT 0,
  `nombre` text NOT NULL DEFAULT '',
  `fecha` text NOT NULL DEFAULT '',
  `fecha_count` int(11) NOT NULL DEFAULT 0,
  `doc_referencia` text NOT NULL DEFAULT '',
  `saldo_anterior` float NOT NULL DEFAULT 0,
  `abono` float NOT NULL DEFAULT 0,
  `saldo` float NOT NULL DEFAULT 0,
  `caja` text NOT NULL DEFAULT '',
  `sucursal` text NOT NULL DEFAULT '',
  `fp_efectivo` float NOT NULL DEFAULT 0,
  `fp_tarjeta` float NOT NULL DEFAULT 0,
  `fp_cheque` float NOT NULL DEFAULT 0,
  `fp_cheque_ref` text DEFAULT NULL,
  `fp_transferencia` float NOT NULL DEFAULT 0,
  `fp_transferencia_ref` text DEFAULT NULL,
  `fp_otros` float NOT NULL DEFAULT 0,
  `fp_otros_ref` text DEFAULT NULL,
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Table structure for table `ajustesdeinventario`
--

DROP TABLE IF EXISTS `ajustesdeinventario`;
CREATE TABLE `ajustesdeinventario` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `metodo` text NOT NULL DEFAULT '',
  `descripcion` text NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Table structure for table `caja`
--

DROP TABLE IF EXISTS `caja`;
CREATE TABLE `caja` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `fechainicio` text NOT NULL DEFAULT '',
  `fechainicio_count` int(11) NOT NULL DEFAULT 0,
  `nombre` text NOT NULL DEFAULT '',
  `contrasena` text NOT NULL DEFAULT '',
  `sucursal` text NOT NULL DEFAULT '',
  `apertura` float NOT NULL DEFAULT 0,
  `ventas` float NOT NULL DEFAULT 0,
  `gastos` float NOT NULL DEFAULT 0,
  `fechafin` text NOT NULL DEFAULT '',
  `fechafin_count` int(11) NOT NULL DEFAULT 0,
  `diferencia` float NOT NULL DEFAULT 0,
  `estado` text NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Table structure for table `cat-002`
--

DROP TABLE IF EXISTS `cat-002`;
CREATE TABLE `cat-002` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `codigo` varchar(350) NOT NULL DEFAULT '',
  `valores` varchar(350) NOT NULL DEFAULT '',
  `uso` varchar(250) NOT NULL DEFAULT '',
  `correlativo` int(11) NOT NULL DEFAULT 0,
  `suc1` int(11) NOT NULL DEFAULT 0,
  `suc2` int(11) NOT NULL DEFAULT 0,
  `suc3` int(11) NOT NULL DEFAULT 0,
  `suc4` int(11) NOT NULL DEFAULT 0,
  `suc5` int(11) NOT NULL DEFAULT 0,
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Dumping data for table `cat-002`
--

INSERT INTO `cat-002` VALUES (1,'01','Factura','x',0,0,0,0,0,0),(2,'03','Comprobante de crédito fiscal','x',0,0,0,0,0,0),(3,'04','Nota de remisión','',0,0,0,0,0,0),(4,'05','Nota  de crédito','x',0,0,0,0,0,0),(5,'06','Nota de débito','',0,0,0,0,0,0),(6,'07','Comprobante de retención','',0,0,0,0,0,0),(7,'08','Comprobante de liquidación','',0,0,0,0,0,0),(8,'09','Documento contable de liquidación','',0,0,0,0,0,0),(9,'11','Facturas de exportación','x',0,0,0,0,0,0),(10,'14','Factura de sujeto excluido','x',0,0,0,0,0,0),(11,'15','Comprobante de donación','',0,0,0,0,0,0);

--
-- Table structure for table `cat-005`
--

DROP TABLE IF EXISTS `cat-005`;
CREATE TABLE `cat-005` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `codigo` varchar(350) NOT NULL DEFAULT '',
  `valores` varchar(350) NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Dumping data for table `cat-005`
--

INSERT INTO `cat-005` VALUES (1,'1','No disponibilidad de sistema del MH'),(2,'2','No disponibilidad de sistema del emisor'),(3,'3','Falla en el suministro de servicio de Internet del Emisor'),(4,'4','Falla en el suministro de servicio de energía eléctrica del emisor que impida la transmisión de los DTE'),(5,'5','Otro (deberá digitar un máximo de 500 caracteres explicando el motivo)');

--
-- Table structure for table `cat-012`
--

DROP TABLE IF EXISTS `cat-012`;
CREATE TABLE `cat-012` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `codigo` varchar(350) NOT NULL DEFAULT '',
  `valores` varchar(350) NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Dumping data for table `cat-012`
--

INSERT INTO `cat-012` VALUES (1,'00','Otro (para extranjeros)'),(2,'01','Ahuachapán'),(3,'02','Santa Ana'),(4,'03','Sonsonate'),(5,'04','Chalatenango'),(6,'05','La Libertad'),(7,'06','San Salvador'),(8,'07','Cuscatlán'),(9,'08','La Paz'),(10,'09','Cabañas'),(11,'10','San Vicente'),(12,'11','Usulután'),(13,'12','San Miguel'),(14,'13','Morazán'),(15,'14','La Unión');

--
-- Table structure for table `cat-013`
--

DROP TABLE IF EXISTS `cat-013`;
CREATE TABLE `cat-013` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `codigo` varchar(350) NOT NULL DEFAULT '',
  `valores` varchar(350) NOT NULL DEFAULT '',
  `departamento` varchar(300) NOT NULL DEFAULT '',
  `deptotexto` varchar(250) NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Dumping data for table `cat-013`
--

INSERT INTO `cat-013` VALUES (1,'01','Aguilares','06','San Salvador'),(2,'02','Apopa','06','San Salvador'),(3,'03','Ayutuxtepeque','06','San Salvador'),(4,'04','Cuscatancingo','06','San Salvador'),(5,'07','Ilopango','06','San Salvador'),(6,'08','Mejicanos','06','San Salvador'),(7,'13','San Martín','06','San Salvador'),(8,'14','San Salvador','06','San Salvador'),(9,'17','Soyapango','06','San Salvador'),(10,'01','Antiguo Cuscatlán','05','La Libertad');

--
-- Table structure for table `cat-014`
--

DROP TABLE IF EXISTS `cat-014`;
CREATE TABLE `cat-014` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `codigo` varchar(350) NOT NULL DEFAULT '',
  `valores` varchar(350) NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Dumping data for table `cat-014`
--

INSERT INTO `cat-014` VALUES (1,'1','Metro'),(2,'22','Galón'),(3,'23','Litro'),(4,'34','Kilogramo'),(5,'36','Libra'),(6,'58','Docena'),(7,'59','Unidad'),(8,'99','Otra');

--
-- Table structure for table `cat-019`
--

DROP TABLE IF EXISTS `cat-019`;
CREATE TABLE `cat-019` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `codigo` varchar(350) NOT NULL DEFAULT '',
  `valores` varchar(500) NOT NULL DEFAULT '',
  `valor2` varchar(500) NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Dumping data for table `cat-019`
--

INSERT INTO `cat-019` VALUES (1,'45301','Venta de partes, piezas y accesorios nuevos para vehículos automotores',''),(2,'46613','Venta al por mayor de lubricantes, grasas y otros aceites para automotores, maquinaria industrial, etc.',''),(3,'47300','Venta al por menor de combustibles para automotores',''),(4,'10001','Empleados',''),(5,'10003','Estudiante',''),(6,'10005','Otros','');

--
-- Table structure for table `cat-020`
--

DROP TABLE IF EXISTS `cat-020`;
CREATE TABLE `cat-020` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `codigo` varchar(350) NOT NULL DEFAULT '',
  `pais` varchar(350) NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Dumping data for table `cat-020`
--

INSERT INTO `cat-020` VALUES (1,'SV','El Salvador'),(2,'GT','Guatemala'),(3,'HN','Honduras'),(4,'NI','Nicaragua'),(5,'CR','Costa Rica'),(6,'PA','Panamá'),(7,'MX','México'),(8,'US','Estados Unidos');

--
-- Table structure for table `cat-022`
--

DROP TABLE IF EXISTS `cat-022`;
CREATE TABLE `cat-022` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `codigo` varchar(350) NOT NULL DEFAULT '',
  `valores` varchar(350) NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Dumping data for table `cat-022`
--

INSERT INTO `cat-022` VALUES (1,'36','NIT'),(2,'13','DUI'),(3,'37','Otro'),(4,'03','Pasaporte'),(5,'02','Carnet de Residente');

--
-- Table structure for table `cat-024`
--

DROP TABLE IF EXISTS `cat-024`;
CREATE TABLE `cat-024` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `codigo` varchar(350) NOT NULL DEFAULT '',
  `valores` varchar(350) NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Dumping data for table `cat-024`
--

INSERT INTO `cat-024` VALUES (1,'1','Error en la Información del Documento Tributario Electrónico a invalidar.'),(2,'2','Rescindir de la operación realizada.'),(3,'3','Otro');

--
-- Table structure for table `clientes`
--

DROP TABLE IF EXISTS `clientes`;
CREATE TABLE `clientes` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `nombre` text NOT NULL DEFAULT '',
  `dui` text NOT NULL DEFAULT '',
  `nit` text NOT NULL DEFAULT '',
  `depto` text NOT NULL DEFAULT '',
  `depto_codigo` text NOT NULL DEFAULT '',
  `ciudad` text NOT NULL DEFAULT '',
  `ciudad_codigo` text NOT NULL DEFAULT '',
  `direccion` text NOT NULL DEFAULT '',
  `telefono` text NOT NULL DEFAULT '',
  `correo` text NOT NULL DEFAULT '',
  `nrc` text NOT NULL DEFAULT '',
  `codigo_actividad` text NOT NULL DEFAULT '',
  `actividad` text NOT NULL DEFAULT '',
  `tipo` text NOT NULL DEFAULT '',
  `observaciones` text DEFAULT NULL,
  `saldo` float NOT NULL DEFAULT 0,
  `pais` text NOT NULL DEFAULT '',
  `pais_codigo` text NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Table structure for table `configuraciones`
--

DROP TABLE IF EXISTS `configuraciones`;
CREATE TABLE `configuraciones` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `descripcion` text NOT NULL DEFAULT '',
  `valor` text NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Dumping data for table `configuraciones`
--

INSERT INTO `configuraciones` VALUES (1,'despuesdeponer','no'),(2,'cotizacionconimagenes','si'),(3,'ticketrapido','si'),(4,'actualizarautomaticamente','si'),(5,'imprimircodigodte','no'),(6,'costopromedio','si'),(7,'modorestaurante','no'),(8,'atributodeproducto','no'),(9,'POS58','no'),(10,'valorpropina','0'),(11,'preguntarsiimprimirtkdte','si');

--
-- Table structure for table `contingencia_sellos`
--

DROP TABLE IF EXISTS `contingencia_sellos`;
CREATE TABLE `contingencia_sellos` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `id_documentoemitido` int(11) NOT NULL,
  `codigo_generacion_dte` varchar(100) NOT NULL,
  `codigo_generacion_contingencia` varchar(100) DEFAULT NULL,
  `sello_evento_contingencia` text DEFAULT NULL,
  `sello_dte_recibido` text DEFAULT NULL,
  `estado_evento` varchar(50) DEFAULT NULL,
  `estado_dte` varchar(50) DEFAULT NULL,
  `respuesta_evento` longtext DEFAULT NULL,
  `respuesta_dte` longtext DEFAULT NULL,
  `fecha_registro` datetime NOT NULL DEFAULT current_timestamp(),
  PRIMARY KEY (`id`),
  KEY `idx_id_documentoemitido` (`id_documentoemitido`),
  KEY `idx_codigo_generacion_dte` (`codigo_generacion_dte`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Table structure for table `correlativos`
--

DROP TABLE IF EXISTS `correlativos`;
CREATE TABLE `correlativos` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `descripcion` varchar(100) NOT NULL DEFAULT '',
  `numero` int(11) NOT NULL DEFAULT 0,
  PRIMARY KEY (`id`),
  UNIQUE KEY `descripcion` (`descripcion`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Dumping data for table `correlativos`
--

INSERT INTO `correlativos` VALUES (1,'abonos',0),(2,'cotizacion',0),(3,'operacion',0);

--
-- Table structure for table `correo`
--

DROP TABLE IF EXISTS `correo`;
CREATE TABLE `correo` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `servidor` text NOT NULL DEFAULT '',
  `puerto` text NOT NULL DEFAULT '',
  `correo` text NOT NULL DEFAULT '',
  `contrasena` text NOT NULL DEFAULT '',
  `asunto` text NOT NULL DEFAULT '',
  `cuerpo` text NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Dumping data for table `correo`
--

INSERT INTO `correo` VALUES (1,'localhost','587','ventas@dtepro.local','correolocal','Documento Tributario Electrónico','Adjunto encontrará su documento tributario electrónico.');

--
-- Table structure for table `cotizaciones_detalle`
--

DROP TABLE IF EXISTS `cotizaciones_detalle`;
CREATE TABLE `cotizaciones_detalle` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `fecha` text NOT NULL DEFAULT '',
  `fecha_count` int(11) NOT NULL DEFAULT 0,
  `idcliente` text NOT NULL DEFAULT '',
  `nombre` text NOT NULL DEFAULT '',
  `vence` text NOT NULL DEFAULT '',
  `vence_count` int(11) NOT NULL DEFAULT 0,
  `condiciondepago` text NOT NULL DEFAULT '',
  `cantidad` float NOT NULL DEFAULT 0,
  `codigo` text NOT NULL DEFAULT '',
  `descripcion` text NOT NULL DEFAULT '',
  `precio` float NOT NULL DEFAULT 0,
  `monto` float NOT NULL DEFAULT 0,
  `idoperacion` int(11) NOT NULL DEFAULT 0,
  `totalapagar` float NOT NULL DEFAULT 0,
  `linkimagen` text NOT NULL DEFAULT '',
  `costo` float NOT NULL DEFAULT 0,
  `montocosto` float NOT NULL DEFAULT 0,
  `proveedor` varchar(255) NOT NULL DEFAULT '',
  `comentario` text DEFAULT NULL,
  `estado` varchar(20) DEFAULT 'PENDIENTE',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Table structure for table `datosgenerales`
--

DROP TABLE IF EXISTS `datosgenerales`;
CREATE TABLE `datosgenerales` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `nombre` varchar(250) NOT NULL DEFAULT '',
  `nombrecomercial` varchar(250) NOT NULL DEFAULT '',
  `dui` varchar(250) NOT NULL DEFAULT '',
  `nit` varchar(250) NOT NULL DEFAULT '',
  `nrc` varchar(250) NOT NULL DEFAULT '',
  `telefono` varchar(250) NOT NULL DEFAULT '',
  `actividad_codigo` varchar(250) NOT NULL DEFAULT '',
  `actividad` varchar(250) NOT NULL DEFAULT '',
  `tipoestablecimiento_codigo` varchar(250) NOT NULL DEFAULT '',
  `tipoestablecimiento` varchar(250) NOT NULL DEFAULT '',
  `departamento_codigo` varchar(250) NOT NULL DEFAULT '',
  `departamento` varchar(250) NOT NULL DEFAULT '',
  `municipio_codigo` varchar(250) NOT NULL DEFAULT '',
  `municipio` varchar(250) NOT NULL DEFAULT '',
  `correo` varchar(250) NOT NULL DEFAULT '',
  `nombresucursal` varchar(250) NOT NULL DEFAULT '',
  `propina` int(11) NOT NULL DEFAULT 0,
  `encabezadoreportes` varchar(250) NOT NULL DEFAULT '',
  `direccion` varchar(300) NOT NULL DEFAULT '',
  `ambiente` varchar(100) NOT NULL DEFAULT '',
  `token` text NOT NULL DEFAULT '',
  `fechatoken` text NOT NULL DEFAULT '',
  `clave_publica` text NOT NULL DEFAULT '',
  `clave_privada` text NOT NULL DEFAULT '',
  `clave_api` text NOT NULL DEFAULT '',
  `rep_dia` varchar(250) NOT NULL DEFAULT '',
  `rep_mes` varchar(250) NOT NULL DEFAULT '',
  `rep_ano` varchar(250) NOT NULL DEFAULT '',
  `logo` longblob NOT NULL,
  `qrimagen` longblob NOT NULL,
  `encabezadoreportes2` text NOT NULL DEFAULT '',
  `nombrecomercialamostrar` text NOT NULL DEFAULT '',
  `subtitulo` text DEFAULT NULL,
  `pieticket` text DEFAULT NULL,
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Dumping data for table `datosgenerales`
--

INSERT INTO `datosgenerales` VALUES (1,'EMPRESA DE PRUEBA, S.A. DE C.V.','DTE PRO','','0614-201090-101-1','123456-7','2222-0000','46613','Venta al por mayor de lubricantes, grasas y otros aceites para automotores, maquinaria industrial, etc.','02','Casa matriz','06','San Salvador','14','San Salvador','ventas@dtepro.local','SUC1',0,'','Calle Principal 123, San Salvador','00','dtepro-token-local','','clavepublica123','clavelocal123','claveapi123','','','',0x89504E470D0A1A0A0000000D49484452000000180000001808020000006F15AAAF0000002D4944415478DA63F84F25C030420C928B5A41121A358802833E6CD120098D1A34180C1A4DD9743468B4CCC60A0063091D0C1448F9D50000000049454E44AE426082,0x89504E470D0A1A0A0000000D49484452000000180000001808020000006F15AAAF0000002D4944415478DA63F84F25C030420C928B5A41121A358802833E6CD120098D1A34180C1A4DD9743468B4CCC60A0063091D0C1448F9D50000000049454E44AE426082,'','DTE Pro','Lubricantes y repuestos','Gracias por su compra');

--
-- Table structure for table `documentosemitidos`
--

DROP TABLE IF EXISTS `documentosemitidos`;
CREATE TABLE `documentosemitidos` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `fecha` text DEFAULT '',
  `fecha_count` int(11) DEFAULT 0,
  `idoperacion` int(11) DEFAULT 0,
  `tipodocumento` text DEFAULT '',
  `tipodocumento_codigo` text DEFAULT '',
  `cliente` text DEFAULT '',
  `cliente_id` text DEFAULT '',
  `dui` text DEFAULT '',
  `nit` text DEFAULT '',
  `direccion` text DEFAULT '',
  `depto` text DEFAULT '',
  `depto_codigo` text DEFAULT '',
  `municipio` text DEFAULT '',
  `municipio_codigo` text DEFAULT '',
  `correo` text DEFAULT '',
  `telefono` text DEFAULT '',
  `nrc` text DEFAULT '',
  `actividad` text DEFAULT '',
  `actividad_codigo` text DEFAULT '',
  `cantidaditem` float DEFAULT 0,
  `ventas_afectas` float DEFAULT 0,
  `ventas_exentas` float DEFAULT 0,
  `ventas_nosujetsa` float DEFAULT 0,
  `ivaretenido` float DEFAULT 0,
  `iva` float DEFAULT 0,
  `renta` float DEFAULT 0,
  `totalapagar` float DEFAULT 0,
  `vuelto` float DEFAULT 0,
  `vendedor` text DEFAULT '',
  `caja` text DEFAULT '',
  `fp_efectivo` float DEFAULT 0,
  `fp_cheque` float DEFAULT 0,
  `fp_cheque_ref` text DEFAULT '',
  `fp_tarjeta` float DEFAULT 0,
  `fp_tarjeta_ref` text DEFAULT '',
  `fp_transferencia` float DEFAULT 0,
  `fp_transferencia_ref` text DEFAULT '',
  `fp_otros` float DEFAULT 0,
  `fp_otros_ref` text DEFAULT '',
  `codigogeneracion` text DEFAULT '',
  `numerodecontrol` text DEFAULT '',
  `sello` text DEFAULT '',
  `modelodefacturacion` text DEFAULT '',
  `tipotransmision` text DEFAULT '',
  `fechayhorageneracion` text DEFAULT '',
  `emisor_codigo` text DEFAULT '',
  `valorenletras` text DEFAULT '',
  `condiciondelaoperacion` text DEFAULT '',
  `qr` text DEFAULT '',
  `estado` text DEFAULT '',
  `json_enviado` longtext DEFAULT '',
  `json_respuesta` longtext DEFAULT '',
  `json_anulado` longtext DEFAULT '',
  `documentorelacionado` text DEFAULT '',
  `desde` text DEFAULT '',
  `para` text DEFAULT '',
  `metodo` text DEFAULT '',
  `recintofiscal` text DEFAULT '',
  `recintofiscal_codigo` text DEFAULT '',
  `seguro` float DEFAULT 0,
  `flete` float DEFAULT 0,
  `pais` text DEFAULT '',
  `pais_codigo` text DEFAULT '',
  `tri_turismo` float DEFAULT 0,
  `idcaja` int(11) DEFAULT 0,
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Table structure for table `documentosrelacionados`
--

DROP TABLE IF EXISTS `documentosrelacionados`;
CREATE TABLE `documentosrelacionados` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `idoperacion` int(11) NOT NULL DEFAULT 0,
  `fecha` text NOT NULL DEFAULT '',
  `fecha_count` text NOT NULL DEFAULT '',
  `tipodte` text NOT NULL DEFAULT '',
  `codigogeneracion` text NOT NULL DEFAULT '',
  `total` float NOT NULL DEFAULT 0,
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Table structure for table `gastos`
--

DROP TABLE IF EXISTS `gastos`;
CREATE TABLE `gastos` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `fecha` text NOT NULL DEFAULT '',
  `fecha_count` int(11) NOT NULL DEFAULT 0,
  `caja` int(11) NOT NULL DEFAULT 0,
  `caja_nombre` text NOT NULL DEFAULT '',
  `sucursal` text NOT NULL DEFAULT '',
  `descripcion` text NOT NULL DEFAULT '',
  `referencia` text NOT NULL DEFAULT '',
  `valor` float NOT NULL DEFAULT 0,
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Table structure for table `kardex`
--

DROP TABLE IF EXISTS `kardex`;
CREATE TABLE `kardex` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `fecha` text DEFAULT NULL,
  `fecha_count` int(11) DEFAULT NULL,
  `idoperacion` int(11) DEFAULT NULL,
  `tipoinventario` text DEFAULT NULL,
  `codigo` text DEFAULT NULL,
  `cantidad` float DEFAULT NULL,
  `descripcion` text DEFAULT NULL,
  `preciounitario` float DEFAULT NULL,
  `monto` float DEFAULT NULL,
  `tipodeventa` text DEFAULT NULL,
  `tipodocumento` text DEFAULT NULL,
  `doc_referencia` text DEFAULT NULL,
  `desde` text DEFAULT NULL,
  `para` text DEFAULT NULL,
  `metodo` text DEFAULT NULL,
  `saldos` float DEFAULT NULL,
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Table structure for table `ord_grupos`
--

DROP TABLE IF EXISTS `ord_grupos`;
CREATE TABLE `ord_grupos` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `nombre` text NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Table structure for table `ord_mesas`
--

DROP TABLE IF EXISTS `ord_mesas`;
CREATE TABLE `ord_mesas` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `nombre` text NOT NULL DEFAULT '',
  `estado` text NOT NULL DEFAULT '',
  `observacion` text DEFAULT NULL,
  `grupo` text NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Table structure for table `ord_ordenes`
--

DROP TABLE IF EXISTS `ord_ordenes`;
CREATE TABLE `ord_ordenes` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `fecha_count` int(11) NOT NULL DEFAULT 0,
  `fecha` text NOT NULL DEFAULT '',
  `codigo` text NOT NULL DEFAULT '',
  `cantidad` float NOT NULL DEFAULT 0,
  `descripcion` text NOT NULL DEFAULT '',
  `precio` float NOT NULL DEFAULT 0,
  `monto` float NOT NULL DEFAULT 0,
  `idmesa` text NOT NULL DEFAULT '',
  `comanda` text NOT NULL DEFAULT '',
  `destino` text NOT NULL DEFAULT '',
  `estado` text NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Table structure for table `print_frecuencia`
--

DROP TABLE IF EXISTS `print_frecuencia`;
CREATE TABLE `print_frecuencia` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `descripcion` text NOT NULL DEFAULT '',
  `valor` float NOT NULL DEFAULT 0,
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Table structure for table `productos`
--

DROP TABLE IF EXISTS `productos`;
CREATE TABLE `productos` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `codigo` text NOT NULL DEFAULT '',
  `descripcion` varchar(45) NOT NULL DEFAULT '',
  `um` varchar(45) NOT NULL DEFAULT '',
  `um_codigo` text NOT NULL DEFAULT '',
  `linea` varchar(45) NOT NULL DEFAULT '',
  `proveedor` text NOT NULL DEFAULT '',
  `ultimacompra` text NOT NULL DEFAULT '',
  `ultimacompra_count` int(11) NOT NULL DEFAULT 0,
  `costo` float NOT NULL DEFAULT 0,
  `p1` float NOT NULL DEFAULT 0,
  `p2` float NOT NULL DEFAULT 0,
  `p3` float NOT NULL DEFAULT 0,
  `saldoi` float NOT NULL DEFAULT 0,
  `e1` float NOT NULL DEFAULT 0,
  `e2` float NOT NULL DEFAULT 0,
  `e3` float NOT NULL DEFAULT 0,
  `e4` float NOT NULL DEFAULT 0,
  `e5` float NOT NULL DEFAULT 0,
  `e6` float NOT NULL DEFAULT 0,
  `e7` float NOT NULL DEFAULT 0,
  `e8` float NOT NULL DEFAULT 0,
  `e9` float NOT NULL DEFAULT 0,
  `e10` float NOT NULL DEFAULT 0,
  `tipodeventa` text NOT NULL DEFAULT '',
  `comandar` text DEFAULT NULL,
  `visibilidadenweb` varchar(2) DEFAULT 'NO',
  `existenciasenwebmayorque` decimal(12,2) DEFAULT 0.00,
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Table structure for table `productos_linea`
--

DROP TABLE IF EXISTS `productos_linea`;
CREATE TABLE `productos_linea` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `descripcion` text NOT NULL DEFAULT '',
  `print_comanda` text NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Dumping data for table `productos_linea`
--

INSERT INTO `productos_linea` VALUES (1,'LUBRICANTES','PDF'),(2,'FILTROS','PDF');

--
-- Table structure for table `sucursales`
--

DROP TABLE IF EXISTS `sucursales`;
CREATE TABLE `sucursales` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `nombre` text NOT NULL DEFAULT '',
  `asignacion` text NOT NULL DEFAULT '',
  `cod_establecimiento` text NOT NULL DEFAULT '',
  `cod_puntodeventa` text NOT NULL DEFAULT '',
  `aliassucursal` text NOT NULL DEFAULT '',
  `direccion` text NOT NULL DEFAULT '',
  `telefono` text NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Dumping data for table `sucursales`
--

INSERT INTO `sucursales` VALUES (1,'SUC1','e1','M001','P001','Casa matriz','Calle Principal 123, San Salvador','2222-0000');

--
-- Table structure for table `usuarios`
--

DROP TABLE IF EXISTS `usuarios`;
CREATE TABLE `usuarios` (
  `id` int(11) NOT NULL AUTO_INCREMENT,
  `usuario` text NOT NULL DEFAULT '',
  `contrasena` text NOT NULL DEFAULT '',
  `rol` text NOT NULL DEFAULT '',
  `sucursal` text NOT NULL DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci;

--
-- Dumping data for table `usuarios`
--

INSERT INTO `usuarios` VALUES (1,'admin','admin','ADMINISTRADOR','SUC1');

/*!40101 SET SQL_MODE=@OLD_SQL_MODE */;
/*!40014 SET FOREIGN_KEY_CHECKS=@OLD_FOREIGN_KEY_CHECKS */;
/*!40014 SET UNIQUE_CHECKS=@OLD_UNIQUE_CHECKS */;
/*!40101 SET CHARACTER_SET_CLIENT=@OLD_CHARACTER_SET_CLIENT */;
/*!40101 SET CHARACTER_SET_RESULTS=@OLD_CHARACTER_SET_RESULTS */;
/*!40101 SET COLLATION_CONNECTION=@OLD_COLLATION_CONNECTION */;
/*!40111 SET SQL_NOTES=@OLD_SQL_NOTES */;
/*!40103 SET TIME_ZONE=@OLD_TIME_ZONE */;

-- Dump completed
