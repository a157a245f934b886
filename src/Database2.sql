-- Database2.accdb's tables, as administrador and ventas use them. The OleDb stand-in
-- (stubs/OleDb) creates the database from this file when it is missing. Dates are text in
-- dd/MM/yyyy; the program converts the other text columns itself. FOLIO is a number for Max(FOLIO),
-- and cant a number that defaults to 0, as an Access Number field does, because the CANCELACION row
-- leaves it out and the CORTE total reads it with Val.
CREATE TABLE ALMACEN (CODIGO TEXT, PRODUCTO TEXT, DESCRIPCION TEXT, PRECIO TEXT, FECHA TEXT, CADUCIDAD TEXT, CANTIDAD TEXT, FORMA TEXT, COMPRA TEXT, GANANCIA TEXT, PROVEDOR TEXT, LIMITE TEXT);
CREATE TABLE ven (id INTEGER PRIMARY KEY AUTOINCREMENT, descripcion TEXT, producto TEXT, precio TEXT, FECHA TEXT, FOLIO INTEGER, codigo TEXT, cant DOUBLE DEFAULT 0);
CREATE TABLE COMPRAS (PRODUCTO TEXT, PRECIO TEXT, FECHA TEXT, CODIGO TEXT, CANTCOMPRA TEXT);
