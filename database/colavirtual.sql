-- Database colavirtual: the tables that both programs' typed datasets and queries use.
-- Run it inside the database colavirtual (e.g. sqlcmd -d colavirtual -i colavirtual.sql). The display's
-- p_pantalla2 (SqlDependency) also needs Service Broker: ALTER DATABASE colavirtual SET ENABLE_BROKER.
-- The SQL Server stand-in (stubs/sqlserver) creates its SQLite database from this file.

-- Scrolling messages of the display and the kiosk.
CREATE TABLE [dbo].[mensajes] (
    [id]     INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [nombre] NVARCHAR (50)  NULL,
    [texto]  NVARCHAR (250) NULL,
    [color]  NVARCHAR (50)  NULL,
    [estado] BIT            NULL,
    [orden]  INT            NULL
);
GO

-- Operators (cashiers).
CREATE TABLE [dbo].[personas] (
    [id]         INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [nombre]     NVARCHAR (50) NULL,
    [registro]   DATETIME      NULL,
    [habilitado] BIT           NULL,
    [libre]      BIT           NULL,
    [usuario]    NVARCHAR (50) NULL,
    [password]   NVARCHAR (50) NULL
);
GO

-- Desks; idpersona is the operator at the desk.
CREATE TABLE [dbo].[puestos] (
    [id]                INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [nombre]            NVARCHAR (50) NULL,
    [fecha]             DATETIME      NULL,
    [idpersona]         INT           NULL,
    [habilitada]        BIT           NULL,
    [libre]             BIT           NULL,
    [servicio]          NVARCHAR (50) NULL,
    [atender_prioridad] BIT           NULL
);
GO

-- Services; ticket is the service's ticket counter.
CREATE TABLE [dbo].[servicios] (
    [id]          NVARCHAR (20) NOT NULL PRIMARY KEY,
    [descripcion] NVARCHAR (50) NULL,
    [ticket]      INT           NULL
);
GO

-- Which desks serve which services.
CREATE TABLE [dbo].[servicios_puestos] (
    [id]         INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [idservicio] NVARCHAR (10) NULL,
    [idpuesto]   INT           NULL
);
GO

-- Customer types.
CREATE TABLE [dbo].[tiposclientes] (
    [id]          INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [nombre]      NVARCHAR (50)  NULL,
    [descripcion] NVARCHAR (250) NULL,
    [prefijo]     NVARCHAR (50)  NULL,
    [prioridad]   BIT            NULL
);
GO

-- Operations an operator can record.
CREATE TABLE [dbo].[operaciones] (
    [id]         INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [operacion]  NVARCHAR (50) NULL,
    [habilitado] BIT           NULL
);
GO

-- The kiosk's buttons: sub-menus (idpadre = parent button) and services.
CREATE TABLE [dbo].[botones] (
    [id]         INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [nombre]     NVARCHAR (50)  NULL,
    [prefijo]    NVARCHAR (50)  NULL,
    [texto]      NVARCHAR (50)  NULL,
    [color]      NVARCHAR (50)  NULL,
    [fondo]      NVARCHAR (250) NULL,
    [fondo2]     NVARCHAR (250) NULL,
    [idpadre]    INT            NULL,
    [habilitado] BIT            NULL,
    [servicio]   NVARCHAR (50)  NULL,
    [prioridad]  BIT            NULL,
    [tarjeta]    BIT            NULL,
    [orden]      SMALLINT       NULL,
    [idpuesto]   INT            NULL,
    [idpantalla] INT            NULL,
    [tipoticket] NVARCHAR (20)  NULL
);
GO

-- Tickets taken at the kiosk and their progress.
CREATE TABLE [dbo].[tickets] (
    [id]         INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [idpuesto]   INT           NULL,
    [idpersona]  INT           NULL,
    [nroticket]  NVARCHAR (10) NULL,
    [servicio]   NVARCHAR (50) NULL,
    [tarjeta]    BIT           NULL,
    [prioridad]  BIT           NULL,
    [emitido]    DATETIME      NULL,
    [atendido]   DATETIME      NULL,
    [finalizado] DATETIME      NULL,
    [derivado]   BIT           NULL
);
GO

-- Cards read at the kiosk.
CREATE TABLE [dbo].[tarjetas] (
    [idusuario] NVARCHAR (50) NULL,
    [nombre]    NVARCHAR (50) NULL,
    [tarjeta1]  NVARCHAR (50) NULL,
    [tarjeta2]  NVARCHAR (50) NOT NULL,
    [rol]       NVARCHAR (20) NULL
);
GO

-- Tickets called at a desk, shown by the display.
CREATE TABLE [dbo].[temp_tickets_atendidos] (
    [hora]      DATETIME      NULL,
    [idticket]  INT           NULL,
    [nroticket] NVARCHAR (10) NULL,
    [puesto]    NVARCHAR (50) NULL,
    [servicio]  NVARCHAR (50) NULL
);
GO

-- Operator settings (QueriesTableAdapter.TraerValorConfig / UpdateValorConfig), one row per group and key.
CREATE TABLE [dbo].[config] (
    [grupo] NVARCHAR (50)  NOT NULL,
    [clave] NVARCHAR (50)  NOT NULL,
    [valor] NVARCHAR (250) NULL,
    PRIMARY KEY ([grupo], [clave])
);
GO

INSERT INTO [dbo].[config] ([grupo], [clave], [valor]) VALUES
    (N'OPERADOR', N'EMERGENTE', N'0'),
    (N'OPERADOR', N'DATOCLIENTE', N'False'),
    (N'OPERADOR', N'AUTENTICAR_WINDOWS', N'False'),
    (N'OPERADOR', N'SOLICITAR_ROL', N'False'),
    (N'OPERADOR', N'SOLICITAR_ROLES', N'False'),
    (N'OPERADOR', N'ROL', N'');
GO
