-- Schema of asajasociosModel for MariaDB: a table per entity set, a column per property.
-- Keys are given by the caller (each factory takes the key): no AUTO_INCREMENT.

CREATE TABLE `autorizaciones` (
  `idAutorizaziones` int NOT NULL,
  `CodigoPermiso` varchar(255),
  `Tipo` longtext,
  `idUsuarioOGrupo` int,
  `PermitirConsultas` tinyint(1),
  `PermitirNuevos` tinyint(1),
  `PermitirModificaciones` tinyint(1),
  `PermitirEliminaciones` tinyint(1),
  `OtrosPermisos` tinyint(1),
  PRIMARY KEY (`idAutorizaziones`)
);

CREATE TABLE `bancos` (
  `Codigo` varchar(255) NOT NULL,
  `Nombre` longtext,
  `BIC` longtext,
  `Obsoleto` tinyint(1),
  PRIMARY KEY (`Codigo`)
);

CREATE TABLE `bancosdef` (
  `Codigo` varchar(255) NOT NULL,
  `Nombre` longtext,
  `BIC` longtext,
  `Obsoleto` tinyint(1),
  PRIMARY KEY (`Codigo`)
);

CREATE TABLE `bancosnuevos` (
  `CodigoNRBE` varchar(255) NOT NULL,
  `Nombre` longtext,
  `BIC11` longtext,
  PRIMARY KEY (`CodigoNRBE`)
);

CREATE TABLE `bancosnuevos2` (
  `Codigo` varchar(255) NOT NULL,
  `Nombre` longtext,
  `BIC` longtext,
  `Obsoleto` tinyint(1),
  PRIMARY KEY (`Codigo`)
);

CREATE TABLE `busquedas` (
  `idBusqueda` int NOT NULL,
  `idGrupoBusqueda` int,
  `NumeroBusqueda` longtext NOT NULL,
  `Descripcion` longtext,
  `IncluirSocios` tinyint(1),
  `IncluirOtrasEntidades` tinyint(1),
  `IncluirBajas` tinyint(1),
  `SQL` longtext,
  PRIMARY KEY (`idBusqueda`)
);

CREATE TABLE `codigospostales` (
  `CodigoPostal` varchar(255) NOT NULL,
  `CodigoMunicipio` varchar(255),
  PRIMARY KEY (`CodigoPostal`)
);

CREATE TABLE `comarcas` (
  `CodigoComarca` varchar(255) NOT NULL,
  `CodigoProvincia` varchar(255) NOT NULL,
  `Nombre` longtext,
  PRIMARY KEY (`CodigoComarca`)
);

CREATE TABLE `condiciones` (
  `idCondicion` int NOT NULL,
  `Descripcion` longtext,
  PRIMARY KEY (`idCondicion`)
);

CREATE TABLE `conexionesbd` (
  `idconexionesbd` int NOT NULL,
  `idgrupobd` int NOT NULL,
  `ServidorLocal` longtext,
  `ServidorRemoto` longtext,
  `PuertoLocal` int,
  `PuertoRemoto` int,
  `Usuario` longtext,
  `Password` longtext,
  `Esquema` longtext,
  PRIMARY KEY (`idconexionesbd`)
);

CREATE TABLE `constantesc` (
  `CGR` longtext,
  `DES` longtext,
  `TIP` longtext,
  `id` int NOT NULL,
  PRIMARY KEY (`id`)
);

CREATE TABLE `constantesl` (
  `NLI` int NOT NULL,
  `COD` longtext,
  `CGR` longtext,
  `DES` longtext,
  `VAA` longtext,
  `VAN` double,
  PRIMARY KEY (`NLI`)
);

CREATE TABLE `correos` (
  `idcorreo` int NOT NULL,
  `idcuenta` int,
  `Remitente` longtext,
  `Destinatario` longtext,
  `DireccionRespuesta` longtext,
  `Asunto` longtext,
  `Cuerpo` longtext,
  `RutaFicheroAdjunto` longtext,
  `idFicheroAdjunto` int,
  `FechaCreacion` datetime,
  `FechaEnvio` datetime,
  `FechaUltimoIntento` datetime,
  `FechaAnulacion` datetime,
  `FechaAvisoError` datetime,
  PRIMARY KEY (`idcorreo`)
);

CREATE TABLE `cuentascorreo` (
  `idCuenta` int NOT NULL,
  `Codigo` longtext,
  `ServidorSMTP` longtext,
  `Remitente` longtext,
  `CuentaCorreo` longtext,
  `Password` longtext,
  `Puerto` int,
  `SSL` tinyint(1),
  `Oculto` tinyint(1),
  PRIMARY KEY (`idCuenta`)
);

CREATE TABLE `cuotas` (
  `Periodo` double NOT NULL,
  `idSerie` int,
  `ExtensivoRegadio` double,
  `Frutal` double,
  `OlivarRegadio` double,
  `ExtensivoSecano` double,
  `OlivarSecano` double,
  `Dehesa` double,
  `Minimo` double,
  `SinFincasInd` double,
  `SinFincasSAT` double,
  `SinFincasCoop` double,
  `SinFincasCB` double,
  `SinFincasSA` double,
  `SinFincasSL` double,
  `SinFincasOtros` double,
  `ContadorRecibos` double,
  `Finalizado` tinyint(1),
  `FechaInicioPeriodo` datetime,
  `FechaFinPeriodo` datetime,
  `Concepto` longtext,
  PRIMARY KEY (`Periodo`)
);

CREATE TABLE `entidades` (
  `CodigoEntidad` varchar(255) NOT NULL,
  `NumeroSocio` longtext,
  `FechaAlta` datetime,
  `FechaBaja` datetime,
  `ObservacionesBaja` longtext,
  `idTipoDocumentoIdentidad` int,
  `DocumentoIdentidad` longtext,
  `idTipoSocio` int,
  `RazonSocial` longtext,
  `Tratamiento` longtext,
  `Direccion` longtext,
  `CodigoPostal` longtext,
  `Poblacion` longtext,
  `Provincia` longtext,
  `Nacion` longtext,
  `TlfFijo` longtext,
  `TlfMovil` longtext,
  `OtroTlf` longtext,
  `email1` longtext,
  `email2` longtext,
  `ComPorEmail` tinyint(1),
  `ComPorCorreoOrdinario` tinyint(1),
  `ComPorSMS` tinyint(1),
  `Observaciones` longtext,
  `ObservacionesInternas` longtext,
  `PrefijoIBAN` longtext,
  `CodigoBanco` longtext,
  `CodigoOficinaBanco` longtext,
  `DigitoControlCuenta` longtext,
  `CuentaBancaria` longtext,
  `FechaMandato` datetime,
  `TitularCuentaBancaria` longtext,
  `FechaCreacion` datetime,
  `FechaModificacion` datetime,
  `CodigoMunicipio` longtext,
  `idFormaPago` int,
  `idFraccionamientoPago` int,
  `idUsuarioCreador` int,
  `idUsuarioModificador` int,
  `idCausaBaja` int,
  `DocumentoIdentidadRepresentante` longtext,
  `NombreRepresentante` longtext,
  `ApellidosRepresentante` longtext,
  PRIMARY KEY (`CodigoEntidad`)
);

CREATE TABLE `entidadesrelacionadas` (
  `idrelacion` int NOT NULL,
  `CodigoEntidadHija` varchar(255),
  `CodigoEntidadPadre` varchar(255),
  `Cargo` longtext,
  `Observaciones` longtext,
  PRIMARY KEY (`idrelacion`)
);

CREATE TABLE `enumeraciones` (
  `idenumeracion` int NOT NULL,
  `grupo` longtext,
  `Codigo` longtext,
  `descripcion` longtext NOT NULL,
  `ValorAlfabetico1` longtext,
  `ValorAlfabetico2` longtext,
  `ValorNumerico1` double,
  `ValorNumerico2` double,
  `orden` int,
  `oculto` tinyint(1) NOT NULL,
  `ValorAlfabetico3` longtext,
  `ValorAlfabetico4` longtext,
  `ValorAlfabeticoLargo` longtext,
  PRIMARY KEY (`idenumeracion`)
);

CREATE TABLE `excepcionesmenus` (
  `idExcepcionesMenus` int NOT NULL,
  `idMenu` int,
  `idUsuario` int,
  PRIMARY KEY (`idExcepcionesMenus`)
);

CREATE TABLE `ficheros` (
  `idFichero` int NOT NULL,
  `Descripcion` longtext,
  `Fecha` datetime,
  `idTipo` int,
  `Observaciones` longtext,
  `Fichero` longblob,
  `NombreFichero` longtext,
  PRIMARY KEY (`idFichero`)
);

CREATE TABLE `fincas` (
  `idFinca` int NOT NULL,
  `CodigoEntidad` varchar(255),
  `CodigoMunicipio` varchar(255),
  `CodFinca` int,
  `NombreFinca` longtext,
  `HasExtensivoRegadio` double,
  `HasExtensivoSecano` double,
  `HasOlivarRegadio` double,
  `HasOlivarSecano` double,
  `HasDehesa` double,
  `HasFrutal` double,
  `TotalHas` double,
  PRIMARY KEY (`idFinca`)
);

CREATE TABLE `gestionrecibos` (
  `idGestionRecibo` int NOT NULL,
  `idRecibo` int,
  `idTipoGestion` int,
  `FechaGestion` datetime,
  `Observaciones` longtext,
  `CodigoBanco` longtext,
  `CodigoOficinaBanco` longtext,
  `DigitoControlCuenta` longtext,
  `CuentaBancaria` longtext,
  `idUsuario` int,
  PRIMARY KEY (`idGestionRecibo`)
);

CREATE TABLE `grupobd` (
  `idGrupoBD` int NOT NULL,
  `Descripcion` longtext,
  PRIMARY KEY (`idGrupoBD`)
);

CREATE TABLE `grupobusquedas` (
  `idGrupoBusqueda` int NOT NULL,
  `Descripcion` longtext,
  PRIMARY KEY (`idGrupoBusqueda`)
);

CREATE TABLE `gruposenumeraciones` (
  `grupo` varchar(255) NOT NULL,
  `descripcion` longtext,
  `oculto` tinyint(1),
  PRIMARY KEY (`grupo`)
);

CREATE TABLE `gruposmenus` (
  `idGruposMenus` int NOT NULL,
  `Descripcion` longtext,
  PRIMARY KEY (`idGruposMenus`)
);

CREATE TABLE `gruposusuarios` (
  `idGrupo` int NOT NULL,
  `Descripcion` longtext,
  `idGrupoMenu` int,
  PRIMARY KEY (`idGrupo`)
);

CREATE TABLE `historicoentidades` (
  `idhistorico` int NOT NULL,
  `codigoentidad` varchar(255),
  `idTipo` int,
  `Detalle` longtext,
  `Fecha` datetime,
  `idUsuario` int,
  `idenumasociado` int,
  `Fichero` longblob,
  `NombreFichero` longtext,
  `idFicheroAsociado` int,
  PRIMARY KEY (`idhistorico`)
);

CREATE TABLE `informacionarecibir` (
  `idInformacion` int NOT NULL,
  `idTipoInformacion` int,
  `CodigoEntidad` varchar(255),
  PRIMARY KEY (`idInformacion`)
);

CREATE TABLE `mensajesamoviles` (
  `idmensaje` int NOT NULL,
  `CodigoEntidad` longtext,
  `Remitente` longtext,
  `Destinatario` longtext,
  `Asunto` longtext,
  `FechaCreacion` datetime,
  `FechaEnvio` datetime,
  `FechaUltimoIntento` datetime,
  `FechaAnulacion` datetime,
  `FechaAvisoError` datetime,
  `NumeroIntento` int,
  PRIMARY KEY (`idmensaje`)
);

CREATE TABLE `menus` (
  `idMenus` int NOT NULL,
  `Texto` longtext,
  `Ayuda` longtext,
  `Accion` longtext,
  `Orden` int,
  `idMenuPadre` int,
  `idGrupoMenu` int,
  PRIMARY KEY (`idMenus`)
);

CREATE TABLE `miembrosorganos` (
  `idmiembro` int NOT NULL,
  `idorgano` int,
  `CodigoEntidad` varchar(255),
  `FechaAlta` datetime,
  `FechaBaja` datetime,
  `Cargo` longtext,
  `CodigoMunicipio` varchar(255),
  `Observaciones` longtext,
  PRIMARY KEY (`idmiembro`)
);

CREATE TABLE `moduleinfo` (
  `ID` int NOT NULL,
  `Version` longtext,
  `Name` longtext,
  `AssemblyFileName` longtext,
  `IsMain` tinyint(1),
  `OptimisticLockField` int,
  PRIMARY KEY (`ID`)
);

CREATE TABLE `movimientosrecibos` (
  `idmovimiento` int NOT NULL,
  `CodigoRecibo` varchar(255),
  `idTipoMovimiento` int,
  `Detalles` longtext,
  `FechaMovimiento` datetime,
  `FechaValor` datetime,
  `Observaciones` longtext,
  `idUsuario` int,
  `idenumasociado` int,
  `idFicheroAsociado` int,
  PRIMARY KEY (`idmovimiento`)
);

CREATE TABLE `municipios` (
  `CodigoMunicipio` varchar(255) NOT NULL,
  `CodigoComarca` longtext,
  `CodigoProvincia` longtext,
  `Nombre` longtext,
  `DC` longtext,
  PRIMARY KEY (`CodigoMunicipio`)
);

CREATE TABLE `organosdirectivos` (
  `idorgano` int NOT NULL,
  `Descripcion` longtext,
  `FechaAlta` datetime,
  `FechaBaja` datetime,
  `Observaciones` longtext,
  PRIMARY KEY (`idorgano`)
);

CREATE TABLE `parametrosbusqueda` (
  `idparametro` int NOT NULL,
  `NumeroBusqueda` longtext,
  `YOOE` longtext,
  `NO` tinyint(1),
  `AbrirParentesis` tinyint(1),
  `Condicion` longtext,
  `Valor` longtext,
  `xmlObjeto` longtext,
  `CerrarParentesis` tinyint(1),
  PRIMARY KEY (`idparametro`)
);

CREATE TABLE `parametrosplantillas` (
  `idparametro` int NOT NULL,
  `idPlantilla` int,
  `Codigo` longtext,
  `Descripcion` longtext,
  `idTipoParametro` int,
  PRIMARY KEY (`idparametro`)
);

CREATE TABLE `permisos` (
  `CodigoPermiso` varchar(255) NOT NULL,
  `Descripcion` longtext,
  PRIMARY KEY (`CodigoPermiso`)
);

CREATE TABLE `plantillas` (
  `idPlantilla` int NOT NULL,
  `Codigo` longtext,
  `Descripcion` longtext,
  `idTipo` int,
  `Observaciones` longtext,
  `Plantilla` longblob,
  `idGrupo` int,
  PRIMARY KEY (`idPlantilla`)
);

CREATE TABLE `provincias` (
  `CodigoProvincia` varchar(255) NOT NULL,
  `Nombre` longtext,
  PRIMARY KEY (`CodigoProvincia`)
);

CREATE TABLE `recibos` (
  `CodigoRecibo` varchar(255) NOT NULL,
  `idSerie` int,
  `CodigoEntidad` varchar(255),
  `DocumentoIdentidad` longtext,
  `RazonSocial` longtext,
  `Concepto` longtext,
  `ConceptoAbreviado` longtext,
  `FechaEmision` datetime,
  `FechaPago` datetime,
  `Importe` double,
  `idFormaPago` int,
  `idFinca` int,
  `Observaciones` longtext,
  `Periodo` int,
  `MesInicial` int,
  `MesFinal` int,
  `FechaAnulacion` datetime,
  `idUltimoMovimientoEconomico` int,
  `FechaUltimoMovimientoEconomico` datetime,
  `idUltimoEnumAsociadoEconomico` int,
  PRIMARY KEY (`CodigoRecibo`)
);

CREATE TABLE `usuarios` (
  `idUsuario` int NOT NULL,
  `idGrupo` int,
  `idGrupoBD` int,
  PRIMARY KEY (`idUsuario`)
);

CREATE TABLE `xpobjecttype` (
  `OID` int NOT NULL,
  PRIMARY KEY (`OID`)
);

CREATE TABLE `zzz_oficinas` (
  `id` int NOT NULL,
  PRIMARY KEY (`id`)
);

CREATE TABLE `zzz_totfincas` (
  `id` int NOT NULL,
  PRIMARY KEY (`id`)
);

CREATE VIEW `fincasmunicipios` AS
SELECT f.`idFinca`, f.`CodigoEntidad`, f.`CodigoMunicipio`, f.`CodFinca`, f.`NombreFinca`, f.`HasExtensivoRegadio`, f.`HasExtensivoSecano`, f.`HasOlivarRegadio`, f.`HasOlivarSecano`, f.`HasDehesa`, f.`HasFrutal`, f.`TotalHas`,
  m.`Nombre` AS `Municipio`, c.`CodigoComarca` AS `codigocomarca`, c.`Nombre` AS `Comarca`,
  p.`CodigoProvincia` AS `codigoprovincia`, p.`Nombre` AS `provincia`
FROM `fincas` f
  LEFT JOIN `municipios` m ON m.`CodigoMunicipio` = f.`CodigoMunicipio`
  LEFT JOIN `comarcas` c ON c.`CodigoComarca` = m.`CodigoComarca`
  LEFT JOIN `provincias` p ON p.`CodigoProvincia` = c.`CodigoProvincia`;

CREATE VIEW `organosmunicipios` AS
SELECT o.`idmiembro`, o.`idorgano`, o.`CodigoEntidad`, o.`FechaAlta`, o.`FechaBaja`, o.`Cargo`, o.`CodigoMunicipio`, o.`Observaciones`,
  m.`Nombre` AS `Municipio`, c.`CodigoComarca` AS `codigocomarca`, c.`Nombre` AS `Comarca`,
  p.`CodigoProvincia` AS `codigoprovincia`, p.`Nombre` AS `provincia`
FROM `miembrosorganos` o
  LEFT JOIN `municipios` m ON m.`CodigoMunicipio` = o.`CodigoMunicipio`
  LEFT JOIN `comarcas` c ON c.`CodigoComarca` = m.`CodigoComarca`
  LEFT JOIN `provincias` p ON p.`CodigoProvincia` = c.`CodigoProvincia`;
