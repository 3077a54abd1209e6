-- VeldeBex.accdb: the program's database (tables, saved queries, first rows), run through SQLite.
-- start.sh and the tests make Documents\VeldeBex.accdb ($HOME under Mono) from this file.
--
-- Saved queries: the data layer calls each by name (CommandType.StoredProcedure). As Access keeps
-- its queries in the .accdb, this file keeps them in the table Consultas_Guardadas (Nombre, Sentencia),
-- where the OleDb stand-in (stubs/OleDb) looks them up. Parameters are ?1, ?2, ...: the n-th value
-- the BD_ method adds fills ?n, whatever name it gives it.
-- Dates: stored as text yyyy-MM-dd in DATETIME columns (the stand-in reads them back as Date). The
-- forms send the date pickers' short-date text dd/MM/yyyy; the queries turn it into yyyy-MM-dd with
-- substr(), so a day is an equality and a range a BETWEEN. Date values (Fecha_Ncmnto, the bounds of
-- Sp_Ver_Cierres_porfecha) come as "yyyy-MM-dd HH:mm:ss" text and pass through date(). "Today" is
-- date('now','localtime').

CREATE TABLE Consultas_Guardadas (
  Nombre     TEXT NOT NULL PRIMARY KEY COLLATE NOCASE,
  Sentencia  TEXT NOT NULL
);

CREATE TABLE Empresa (
  ID_EMP        INTEGER NOT NULL PRIMARY KEY,
  NOMBRE_CYBER  TEXT NOT NULL DEFAULT '',
  NRO_RUC       TEXT NOT NULL DEFAULT '',
  CELULAR       TEXT NOT NULL DEFAULT '',
  PAIS          TEXT NOT NULL DEFAULT ''
);

CREATE TABLE Cliente (
  Id_Cliente       TEXT NOT NULL PRIMARY KEY,
  Nombre_Completo  TEXT NOT NULL DEFAULT '',
  DNI              TEXT NOT NULL DEFAULT '',
  Direccion        TEXT NOT NULL DEFAULT '',
  Telefono         TEXT NOT NULL DEFAULT '',
  E_Mail           TEXT NOT NULL DEFAULT '',
  Fcha_Ncmnto      DATETIME NOT NULL DEFAULT '2000-01-01' CHECK (Fcha_Ncmnto = date(Fcha_Ncmnto)),
  Importe_Acumu    DOUBLE NOT NULL DEFAULT 0
);

CREATE TABLE Producto (
  CODPROD       TEXT NOT NULL PRIMARY KEY,
  NOMBRE_PROD   TEXT NOT NULL DEFAULT '',
  PRE_COMPRA    DOUBLE NOT NULL DEFAULT 0,
  PRE_VENTA     DOUBLE NOT NULL DEFAULT 0,
  CANT_XEMPQ    DOUBLE NOT NULL DEFAULT 0,
  STOCK_ACTUAL  DOUBLE NOT NULL DEFAULT 0,
  IMAGEN        TEXT NOT NULL DEFAULT '',
  ESTADO_PRO    TEXT NOT NULL DEFAULT 'Activo'
);

CREATE TABLE Pedido (
  COD_PED       TEXT NOT NULL PRIMARY KEY,
  ID_CLIENTE    TEXT NOT NULL DEFAULT '1',
  HORA_INGRESO  TEXT NOT NULL DEFAULT '',
  FECHA_PED     DATETIME NOT NULL CHECK (FECHA_PED = date(FECHA_PED)),
  TOTAL_PED     DOUBLE NOT NULL DEFAULT 0,
  ID_USU        TEXT NOT NULL DEFAULT '1',
  ESTADO_PED    TEXT NOT NULL DEFAULT 'Pendiente'
);

-- An order may hold the same product more than once (a PC session adds a line for 001 on each restart).
CREATE TABLE Detalle_Pedido (
  COD_PED     TEXT NOT NULL,
  CODPROD     TEXT NOT NULL,
  NOMBRE_PC   TEXT NOT NULL DEFAULT '',
  PRECIO      DOUBLE NOT NULL DEFAULT 0,
  CANTIDAD    DOUBLE NOT NULL DEFAULT 0,
  IMPORTE     DOUBLE NOT NULL DEFAULT 0,
  ESTADO_DET  TEXT NOT NULL DEFAULT 'Pendiente'
);

-- Cash movements, columns in Insert_Caja's order (NRO_PEDIDO is column 6). A code may repeat.
CREATE TABLE Caja (
  COD_CAJA    TEXT NOT NULL,
  FECHA_IN    DATETIME NOT NULL CHECK (FECHA_IN = date(FECHA_IN)),
  TIPO_CAJA   TEXT NOT NULL DEFAULT '',
  TIPO_PAGO   TEXT NOT NULL DEFAULT '',
  CONCEPTO    TEXT NOT NULL DEFAULT '',
  DE_PARA     TEXT NOT NULL DEFAULT '',
  NRO_PEDIDO  TEXT NOT NULL DEFAULT '',
  TOTAL_CJA   DOUBLE NOT NULL DEFAULT 0,
  ID_USU      TEXT NOT NULL DEFAULT '1'
);

CREATE TABLE Cierre_Caja (
  Id_Cierre        TEXT NOT NULL PRIMARY KEY,
  Fecha_Cierre     DATETIME NOT NULL CHECK (Fecha_Cierre = date(Fecha_Cierre)),
  Apertura_Caja    DOUBLE NOT NULL DEFAULT 0,
  Venta_DelDia     DOUBLE NOT NULL DEFAULT 0,
  Saldo_Acumulado  DOUBLE NOT NULL DEFAULT 0,
  Id_Usu           TEXT NOT NULL DEFAULT '1',
  Estado_Caja      TEXT NOT NULL DEFAULT 'Abierto'
);

INSERT INTO Empresa (ID_EMP, NOMBRE_CYBER, NRO_RUC, CELULAR, PAIS) VALUES (1, 'VeldeBex', '', '', '');
INSERT INTO Cliente (Id_Cliente, Nombre_Completo) VALUES ('1', 'PUBLICO EN GENERAL');
INSERT INTO Producto (CODPROD, NOMBRE_PROD, PRE_COMPRA, PRE_VENTA, CANT_XEMPQ, STOCK_ACTUAL)
  VALUES ('001', 'INTERNET', 0, 1, 1, 0);

INSERT INTO Consultas_Guardadas (Nombre, Sentencia) VALUES
-- BD_Caja
('Insert_Caja', 'INSERT INTO Caja (COD_CAJA, FECHA_IN, TIPO_CAJA, TIPO_PAGO, CONCEPTO, DE_PARA, NRO_PEDIDO, TOTAL_CJA, ID_USU) VALUES (?1, substr(?2,7,4)||''-''||substr(?2,4,2)||''-''||substr(?2,1,2), ?3, ?4, ?5, ?6, ?7, ?8, ?9)'),
('Sp_buscar_Caja_Por_Fecha', 'SELECT * FROM Caja WHERE FECHA_IN = substr(?1,7,4)||''-''||substr(?1,4,2)||''-''||substr(?1,1,2) ORDER BY rowid'),
('Sp_buscar_Caja_Por_Rango_fechas', 'SELECT * FROM Caja WHERE FECHA_IN BETWEEN substr(?1,7,4)||''-''||substr(?1,4,2)||''-''||substr(?1,1,2) AND substr(?2,7,4)||''-''||substr(?2,4,2)||''-''||substr(?2,1,2) ORDER BY FECHA_IN, rowid'),
('Sp_ver_Todo_Movimientos_Caja', 'SELECT * FROM Caja ORDER BY FECHA_IN, rowid'),
('Sp_Actualizar_Total_Caja', 'UPDATE Caja SET TOTAL_CJA = ?2 WHERE NRO_PEDIDO = ?1'),
('Eliminar_Movi_Caja', 'DELETE FROM Caja WHERE NRO_PEDIDO = ?1'),
-- BD_Cliente
('Sp_Leer_Todos_Clientes', 'SELECT * FROM Cliente ORDER BY Id_Cliente'),
('Sp_Importe_Acumulado_delcliente', 'SELECT Importe_Acumu FROM Cliente WHERE Id_Cliente = ?1'),
('Sp_Actualizar_Impoporte_acumu_fraccion', 'UPDATE Cliente SET Importe_Acumu = ?2 WHERE Id_Cliente = ?1'),
('Sp_Actualizar_Impo_Acm_aCero', 'UPDATE Cliente SET Importe_Acumu = 0 WHERE Id_Cliente = ?1'),
('Sp_Ingresar_Cliente', 'INSERT INTO Cliente (Id_Cliente, Nombre_Completo, DNI, Direccion, Telefono, E_Mail, Fcha_Ncmnto, Importe_Acumu) VALUES (?1, ?2, ?3, ?4, ?5, ?6, date(?7), ?8)'),
('Sp_Modificar_Cliente', 'UPDATE Cliente SET Nombre_Completo = ?2, DNI = ?3, Direccion = ?4, Telefono = ?5, E_Mail = ?6, Fcha_Ncmnto = date(?7), Importe_Acumu = ?8 WHERE Id_Cliente = ?1'),
-- BD_Empresa
('Sp_Actualizar_Empresa', 'UPDATE Empresa SET NOMBRE_CYBER = ?1, NRO_RUC = ?2, PAIS = ?3, CELULAR = ?4'),
('sp_Leer_empresa', 'SELECT * FROM Empresa'),
-- BD_Pedido
('Sp_Guardar_Pedido', 'INSERT INTO Pedido (COD_PED, ID_CLIENTE, HORA_INGRESO, FECHA_PED, TOTAL_PED, ID_USU) VALUES (?1, ?2, ?3, substr(?4,7,4)||''-''||substr(?4,4,2)||''-''||substr(?4,1,2), ?5, ?6)'),
('Sp_Editar_Pedido', 'UPDATE Pedido SET ID_CLIENTE = ?2, TOTAL_PED = ?3, ESTADO_PED = ?4 WHERE COD_PED = ?1'),
('Sp_Guardar_Detalle', 'INSERT INTO Detalle_Pedido (COD_PED, CODPROD, NOMBRE_PC, PRECIO, CANTIDAD, IMPORTE, ESTADO_DET) VALUES (?1, ?2, ?3, ?4, ?5, ?6, ?7)'),
('SP_LEER_PEDIDO_XID_DETALLE', 'SELECT P.COD_PED, P.FECHA_PED, P.HORA_INGRESO, P.TOTAL_PED, P.ESTADO_PED, P.ID_CLIENTE, C.Nombre_Completo, D.CODPROD, R.NOMBRE_PROD, D.NOMBRE_PC, D.CANTIDAD, D.PRECIO, D.IMPORTE, D.ESTADO_DET FROM ((Pedido P INNER JOIN Cliente C ON C.Id_Cliente = P.ID_CLIENTE) INNER JOIN Detalle_Pedido D ON D.COD_PED = P.COD_PED) INNER JOIN Producto R ON R.CODPROD = D.CODPROD WHERE P.COD_PED = ?1 ORDER BY D.rowid'),
('Sp_Actualizar_Estado_Ped', 'UPDATE Pedido SET ESTADO_PED = ''Atendido'' WHERE COD_PED = ?1'),
('Sp_Eliminar_Pedido_xId', 'DELETE FROM Pedido WHERE COD_PED = ?1'),
('SP_Eliminar_Det_Pedido_xId', 'DELETE FROM Detalle_Pedido WHERE COD_PED = ?1'),
('Sp_Leer_Todos_Pedidos', 'SELECT P.COD_PED, P.FECHA_PED, C.Nombre_Completo, P.HORA_INGRESO, P.TOTAL_PED, P.ESTADO_PED, P.ID_CLIENTE FROM Pedido P INNER JOIN Cliente C ON C.Id_Cliente = P.ID_CLIENTE ORDER BY P.FECHA_PED, P.rowid'),
('Sp_Leer_Pedido_PorRangoFecha', 'SELECT P.COD_PED, P.FECHA_PED, C.Nombre_Completo, P.HORA_INGRESO, P.TOTAL_PED, P.ESTADO_PED, P.ID_CLIENTE FROM Pedido P INNER JOIN Cliente C ON C.Id_Cliente = P.ID_CLIENTE WHERE P.FECHA_PED BETWEEN substr(?1,7,4)||''-''||substr(?1,4,2)||''-''||substr(?1,1,2) AND substr(?2,7,4)||''-''||substr(?2,4,2)||''-''||substr(?2,1,2) ORDER BY P.FECHA_PED, P.rowid'),
('Sp_Leer_Pedidos_DelDia', 'SELECT P.COD_PED, P.FECHA_PED, C.Nombre_Completo, P.HORA_INGRESO, P.TOTAL_PED, P.ESTADO_PED, P.ID_CLIENTE FROM Pedido P INNER JOIN Cliente C ON C.Id_Cliente = P.ID_CLIENTE WHERE P.FECHA_PED = substr(?1,7,4)||''-''||substr(?1,4,2)||''-''||substr(?1,1,2) ORDER BY P.rowid'),
-- BD_Producto
('Sp_Registrar_Producto', 'INSERT INTO Producto (CODPROD, NOMBRE_PROD, PRE_COMPRA, PRE_VENTA, CANT_XEMPQ, STOCK_ACTUAL, IMAGEN) VALUES (?1, ?2, ?3, ?4, ?5, ?6, ?7)'),
('Sp_Modificar_Producto', 'UPDATE Producto SET NOMBRE_PROD = ?2, PRE_COMPRA = ?3, PRE_VENTA = ?4, CANT_XEMPQ = ?5, STOCK_ACTUAL = ?6, IMAGEN = ?7 WHERE CODPROD = ?1'),
('Sp_Leer_Todos_Productos', 'SELECT * FROM Producto ORDER BY CODPROD'),
('sp_Leer_Producto_xNombre', 'SELECT * FROM Producto WHERE NOMBRE_PROD LIKE ''%'' || ?1 || ''%'' ORDER BY NOMBRE_PROD'),
('Sp_Leer_Producto_xId', 'SELECT * FROM Producto WHERE CODPROD = ?1'),
('Sp_Descontar_Stock_Prodcto', 'UPDATE Producto SET STOCK_ACTUAL = STOCK_ACTUAL - ?2 WHERE CODPROD = ?1'),
('Sp_Reingresar_Stock_Prodcto', 'UPDATE Producto SET STOCK_ACTUAL = STOCK_ACTUAL + ?2 WHERE CODPROD = ?1'),
('Sp_Actualizar_PreciosProdcto', 'UPDATE Producto SET PRE_COMPRA = ?2, PRE_VENTA = ?3, STOCK_ACTUAL = ?4 WHERE CODPROD = ?1'),
-- Bd_Cierre_Caja
('Reg_Cierre_Caja', 'INSERT INTO Cierre_Caja (Id_Cierre, Fecha_Cierre, Apertura_Caja, Venta_DelDia, Id_Usu, Estado_Caja) VALUES (?1, substr(?2,7,4)||''-''||substr(?2,4,2)||''-''||substr(?2,1,2), ?3, ?4, ?5, ''Abierto'')'),
('SP_UPDATE_TOTAL_CIERRECAJA', 'UPDATE Cierre_Caja SET Venta_DelDia = ?2, Saldo_Acumulado = ?3, Estado_Caja = ''Cerrado'' WHERE Id_Cierre = ?1'),
('Sp_Listar_CierreCaja_delDiaxFecha', 'SELECT * FROM Cierre_Caja WHERE Fecha_Cierre = substr(?1,7,4)||''-''||substr(?1,4,2)||''-''||substr(?1,1,2) ORDER BY rowid DESC'),
('Sp_Listar_Todos_Cierrecaja', 'SELECT * FROM Cierre_Caja ORDER BY Fecha_Cierre, rowid'),
('Sp_Ver_Cierres_porfecha', 'SELECT * FROM Cierre_Caja WHERE Fecha_Cierre BETWEEN date(?1) AND date(?2) ORDER BY Fecha_Cierre, rowid'),
('Sp_Total_Ventas_Efectivo', 'SELECT SUM(TOTAL_CJA) AS TOTAL FROM Caja WHERE FECHA_IN = date(''now'',''localtime'') AND TIPO_CAJA = ''Ingreso'' AND TIPO_PAGO = ''Efectivo'''),
('Sp_Total_Ventas_Tarjeta', 'SELECT SUM(TOTAL_CJA) AS TOTAL FROM Caja WHERE FECHA_IN = date(''now'',''localtime'') AND TIPO_CAJA = ''Ingreso'' AND TIPO_PAGO = ''Tarjeta'''),
('Sp_Total_Ventas_Credito', 'SELECT SUM(TOTAL_CJA) AS TOTAL FROM Caja WHERE FECHA_IN = date(''now'',''localtime'') AND TIPO_CAJA = ''Ingreso'' AND TIPO_PAGO = ''Credito'''),
('Sp_Total_Otros_Ingresos', 'SELECT SUM(TOTAL_CJA) AS TOTAL FROM Caja WHERE FECHA_IN = date(''now'',''localtime'') AND TIPO_CAJA = ''Ingreso'' AND TIPO_PAGO NOT IN (''Efectivo'', ''Tarjeta'', ''Credito'')'),
('SP_TOTAL__VALES', 'SELECT SUM(TOTAL_CJA) AS TOTAL FROM Caja WHERE FECHA_IN = date(''now'',''localtime'') AND TIPO_PAGO = ''Vale'''),
('SP_TOTAL_GASTOS_SALIDA', 'SELECT SUM(TOTAL_CJA) AS TOTAL FROM Caja WHERE FECHA_IN = date(''now'',''localtime'') AND TIPO_CAJA = ''Egreso'' AND TIPO_PAGO <> ''Vale'''),
('Sp_Leer_Saldo_Acumulado', 'SELECT Saldo_Acumulado FROM Cierre_Caja ORDER BY Fecha_Cierre DESC, rowid DESC LIMIT 1'),
('Sp_Verificar_Caja_Abierto', 'SELECT COUNT(*) AS ABIERTAS FROM Cierre_Caja WHERE Fecha_Cierre = date(''now'',''localtime'') AND Estado_Caja = ''Abierto''');
