-- The eSFA interface database: serials, the ERP series and warehouse of each route, and the salespeople's
-- accounts. Plain T-SQL; runs on SQL Server and through the SQL Server stand-in (stubs/SqlServerStandIn).

CREATE TABLE t_series_x_item (
    serie_num varchar(50) NOT NULL,
    erp_serial varchar(50) NULL,
    item_id varchar(20) NOT NULL,
    warehouse_id varchar(8) NULL,
    status char(1) NULL,
    PRIMARY KEY (serie_num, item_id)
);
GO

CREATE TABLE t_route_interface (
    route_id varchar(20) NOT NULL,
    system_company_id varchar(20) NOT NULL,
    sap_series_id int NULL,
    sede_warehouse_id varchar(8) NULL,
    PRIMARY KEY (route_id, system_company_id)
);
GO

CREATE TABLE t_vendedor (
    vendedor_id varchar(20) NOT NULL PRIMARY KEY,
    cuenta varchar(30) NULL
);
GO

CREATE VIEW V_Vendedores AS
SELECT vendedor_id, cuenta AS Cuenta
  FROM t_vendedor;
GO
