-- Base de datos de seguridad (BDSEG). Plain T-SQL that SQL Server and the stand-in in stubs/ both run.

CREATE TABLE SegUsuarios (
    SegUsuarios_ClaveUsuario VARCHAR(4) NOT NULL PRIMARY KEY,
    SegUsuarios_NombreUsuario VARCHAR(60) NOT NULL,
    SegUsuarios_NombreCorto VARCHAR(15) NULL,
    SegUsuarios_Password VARCHAR(10) NULL,
    SegUsuarios_Observaciones VARCHAR(250) NULL,
    SegUsuarios_StatusActivo BIT NOT NULL,
    SegUsuarios_Autorizaciones VARCHAR(200) NULL,
    SegUsuarios_VectorAnos VARCHAR(200) NULL,
    SegUsuarios_ActSft VARCHAR(1) NULL,
    SegUsuarios_Zonas VARCHAR(24) NULL,
    SegUsuarios_SoloZonas BIT NULL,
    SegUsuarios_Oficinas VARCHAR(15) NULL,
    SegUsuarios_SoloOficinas BIT NULL,
    SegUsuarios_MisRegistros BIT NULL
)
GO
CREATE TABLE SegOpciones (
    SegOpciones_UsuarioSistema VARCHAR(6) NOT NULL PRIMARY KEY,
    SegOpciones_Opciones VARCHAR(200) NULL
)
GO
CREATE TABLE SegSeguridad (
    SegSeguridad_Fecha DATETIME NOT NULL,
    SegSeguridad_Hora VARCHAR(8) NOT NULL,
    SegSeguridad_NumeroUsuario VARCHAR(4) NULL,
    SegSeguridad_NombreUsuario VARCHAR(60) NULL,
    SegSeguridad_Tipo VARCHAR(1) NULL,
    SegSeguridad_Actividad VARCHAR(250) NULL
)
GO
CREATE TABLE SegTabla (
    SegTabla_Sis VARCHAR(3) NOT NULL,
    SegTabla_NomSis VARCHAR(40) NULL,
    SegTabla_Tip VARCHAR(1) NOT NULL,
    SegTabla_NomTip VARCHAR(40) NULL,
    SegTabla_Min DECIMAL(6, 2) NOT NULL,
    PRIMARY KEY (SegTabla_Sis, SegTabla_Tip)
)
GO
CREATE VIEW vwTabla AS
    SELECT SegTabla_Sis AS aSis, SegTabla_NomSis AS aNomSis, SegTabla_Tip AS aTip,
           SegTabla_NomTip AS aNomTip, SegTabla_Min AS aMin
    FROM SegTabla
GO
CREATE TABLE SegLicencias (
    SegLicencias_ClaveLicencia VARCHAR(20) NOT NULL PRIMARY KEY,
    SegLicencias_NombreComercial VARCHAR(60) NULL
)
GO
INSERT INTO SegUsuarios (SegUsuarios_ClaveUsuario, SegUsuarios_NombreUsuario, SegUsuarios_NombreCorto,
    SegUsuarios_Password, SegUsuarios_StatusActivo)
    VALUES ('1', 'SUPERVISOR', 'SUPERVISOR', 'super', 1)
GO
INSERT INTO SegTabla (SegTabla_Sis, SegTabla_NomSis, SegTabla_Tip, SegTabla_NomTip, SegTabla_Min)
    VALUES ('PDP', 'PROGRAMACION DE PRODUCCION', 'P', 'PROCESOS AUTOMATICOS', 0)
GO
