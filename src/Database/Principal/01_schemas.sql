-- Esquemas de la base principal (y de su copia de pruebas).
CREATE SCHEMA [ddd]
GO
CREATE SCHEMA [prescr]
GO
CREATE SCHEMA [mobile]
GO
CREATE SCHEMA [forecast]
GO
CREATE SCHEMA [incentivos]
GO
CREATE SCHEMA [incentivosModAcr]
GO
CREATE SCHEMA [distrib]
GO
CREATE SCHEMA [calendarsP360]
GO
CREATE SCHEMA [dashboards]
GO
CREATE SCHEMA [apps]
GO
CREATE SCHEMA [analiticP360]
GO
