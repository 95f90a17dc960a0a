-- Empresa de ejemplo, ejercicio 2026.
CREATE TABLE Empresas (RutEmp TEXT, NombreEmp TEXT, GiroEmpresa TEXT, DomicilioEmp TEXT, CiudadEmp TEXT,
    RegionEmp TEXT, CorreoEmp TEXT, FonoEmp TEXT, Campo1 TEXT, "1m" TEXT, "1c" TEXT, Imp28 INT, Imp35 INT);
INSERT INTO Empresas VALUES ('765432105', 'Comercial Ejemplo Ltda.', 'Venta de artículos de oficina', 'Av. Libertad 123',
    'Concepción', 'Biobío', 'contacto@ejemplo.cl', '412345678', '2026', '10-03-2026', '02-01-2026', 1, 0);

CREATE TABLE PCuenta (Cod TEXT PRIMARY KEY, Descr TEXT, Cm TEXT);
INSERT INTO PCuenta VALUES
    ('1101101', 'Caja', '0'), ('1102101', 'Clientes', '0'), ('1103103', 'Iva Crédito Fiscal', '0'), ('1103105', 'Impuesto Específico por Recuperar', '0'),
    ('1104101', 'Mercaderías', '1'), ('1201101', 'Muebles y Útiles', '1'),
    ('2101101', 'Proveedores', '0'), ('2101303', 'Iva Débito Fiscal', '0'), ('2301101', 'Capital', '1'),
    ('3101101', 'Gastos Generales', '0'), ('3202105', 'Impuestos No recuperables', '0'),
    ('3501101', 'Corrección Monetaria', '0'), ('4101101', 'Ventas', '0'), ('4102101', 'Otros Ingresos', '0');

CREATE TABLE CompDiario (Id INTEGER PRIMARY KEY, NumCD INT, NumAS INT, FechaCD DATETIME, Glosa TEXT, CodCuenta TEXT,
    DesCuenta TEXT, Debe INT, Haber INT, Apertura TEXT, Cm TEXT, Origen TEXT);
INSERT INTO CompDiario (NumCD, NumAS, FechaCD, Glosa, CodCuenta, DesCuenta, Debe, Haber, Apertura, Cm, Origen) VALUES
    (1, 1, '2026-01-02', 'Aporte de capital', '1101101', 'Caja', 5000000, 0, '1', '0', 'Apertura'),
    (1, 2, '2026-01-02', 'Aporte de capital', '2301101', 'Capital', 0, 5000000, '1', '0', 'Apertura'),
    (2, 1, '2026-01-05', 'Compra de muebles', '1201101', 'Muebles y Útiles', 800000, 0, '0', '0', 'IngresoCD'),
    (2, 2, '2026-01-05', 'Compra de muebles', '1101101', 'Caja', 0, 800000, '0', '0', 'IngresoCD'),
    (3, 1, '2026-01-15', 'Venta factura 101', '1102101', 'Clientes', 1190000, 0, '0', '0', 'ContabilizadoVt'),
    (3, 2, '2026-01-15', 'Venta factura 101', '2101303', 'Iva Débito Fiscal', 0, 190000, '0', '0', 'ContabilizadoVt'),
    (3, 3, '2026-01-15', 'Venta factura 101', '4101101', 'Ventas', 0, 1000000, '0', '0', 'ContabilizadoVt'),
    (4, 1, '2026-01-20', 'Compra factura 501', '1104101', 'Mercaderías', 500000, 0, '0', '0', 'ContabilizadoCp'),
    (4, 2, '2026-01-20', 'Compra factura 501', '1103103', 'Iva Crédito Fiscal', 95000, 0, '0', '0', 'ContabilizadoCp'),
    (4, 3, '2026-01-20', 'Compra factura 501', '2101101', 'Proveedores', 0, 595000, '0', '0', 'ContabilizadoCp'),
    (5, 1, '2026-02-10', 'Cobro factura 101', '1101101', 'Caja', 1190000, 0, '0', '0', 'PagoClientes'),
    (5, 2, '2026-02-10', 'Cobro factura 101', '1102101', 'Clientes', 0, 1190000, '0', '0', 'PagoClientes'),
    (6, 1, '2026-02-25', 'Gastos de oficina', '3101101', 'Gastos Generales', 200000, 0, '0', '0', 'IngresoCD'),
    (6, 2, '2026-02-25', 'Gastos de oficina', '1101101', 'Caja', 0, 200000, '0', '0', 'IngresoCD'),
    (7, 1, '2026-03-31', 'Pago factura 501', '2101101', 'Proveedores', 595000, 0, '0', '0', 'PagoProveedores'),
    (7, 2, '2026-03-31', 'Pago factura 501', '1101101', 'Caja', 0, 595000, '0', '0', 'PagoProveedores'),
    (8, 1, '2026-03-20', 'Intereses ganados', '1101101', 'Caja', 40000, 0, '0', '0', 'IngresoCD'),
    (8, 2, '2026-03-20', 'Intereses ganados', '4102101', 'Otros Ingresos', 0, 40000, '0', '0', 'IngresoCD'),
    (9, 1, '2026-03-31', 'Corrección monetaria', '1201101', 'Muebles y Útiles', 30000, 0, '0', '1', 'AsientosCM'),
    (9, 2, '2026-03-31', 'Corrección monetaria', '3501101', 'Corrección Monetaria', 0, 30000, '0', '1', 'AsientosCM');
INSERT INTO CompDiario (NumCD, NumAS, FechaCD, Glosa, CodCuenta, DesCuenta, Debe, Haber, Apertura, Cm, Origen) VALUES
    (10, 1, '2026-04-06', 'Ventas facturas 102 y 103', '1102101', 'Clientes', 952000, 0, '0', '0', 'ContabilizadoVt'),
    (10, 2, '2026-04-06', 'Ventas facturas 102 y 103', '2101303', 'Iva Débito Fiscal', 0, 152000, '0', '0', 'ContabilizadoVt'),
    (10, 3, '2026-04-06', 'Ventas facturas 102 y 103', '4101101', 'Ventas', 0, 800000, '0', '0', 'ContabilizadoVt'),
    (11, 1, '2026-04-08', 'Compras facturas 502 y 503', '1104101', 'Mercaderías', 600000, 0, '0', '0', 'ContabilizadoCp'),
    (11, 2, '2026-04-08', 'Compras facturas 502 y 503', '1103103', 'Iva Crédito Fiscal', 114000, 0, '0', '0', 'ContabilizadoCp'),
    (11, 3, '2026-04-08', 'Compras facturas 502 y 503', '2101101', 'Proveedores', 0, 714000, '0', '0', 'ContabilizadoCp');

-- Documentos de venta y de compra (Tdoc 33 factura, 61 nota de crédito).
CREATE TABLE Ventas (Id INTEGER PRIMARY KEY, Tdoc TEXT, Tventa TEXT, Rutc TEXT, Rsocial TEXT, Folio INT, Fdoc DATETIME,
    Mneto INT, Miva INT, Mtotal INT, Pagado TEXT, Contabilizado TEXT, AsContableP INT, AsContableF INT, CuentaAsignada TEXT);
INSERT INTO Ventas (Tdoc, Tventa, Rutc, Rsocial, Folio, Fdoc, Mneto, Miva, Mtotal, Pagado, Contabilizado, AsContableP, AsContableF, CuentaAsignada) VALUES
    ('33', 'Del Giro', '11111111-1', 'Cliente Uno SpA', 101, '2026-01-15', 1000000, 190000, 1190000, 'Si', 'Si', 3, 5, '4101101'),
    ('33', 'Del Giro', '11111111-1', 'Cliente Uno SpA', 102, '2026-04-06', 500000, 95000, 595000, 'No', 'Si', 10, 0, '4101101'),
    ('33', 'Del Giro', '22222222-2', 'Cliente Dos Ltda.', 103, '2026-04-06', 300000, 57000, 357000, 'No', 'Si', 10, 0, '4101101'),
    ('61', 'Del Giro', '22222222-2', 'Cliente Dos Ltda.', 11, '2026-04-07', 100000, 19000, 119000, 'No', 'Si', 10, 0, '4101101'),
    ('33', 'Del Giro', '11111111-1', 'Cliente Uno SpA', 104, '2026-05-04', 200000, 38000, 238000, 'No', 'No', 0, 0, ''),
    ('33', 'Del Giro', '22222222-2', 'Cliente Dos Ltda.', 105, '2026-05-12', 100000, 19000, 119000, 'No', 'No', 0, 0, ''),
    ('34', 'Exenta', '22222222-2', 'Cliente Dos Ltda.', 106, '2026-05-20', 50000, 9500, 60000, 'No', 'No', 0, 0, ''),
    ('61', 'Del Giro', '11111111-1', 'Cliente Uno SpA', 12, '2026-05-22', 50000, 9500, 59500, 'No', 'No', 0, 0, '4101101'),
    ('61', 'Del Giro', '22222222-2', 'Cliente Dos Ltda.', 13, '2026-05-26', 20000, 3800, 30000, 'No', 'No', 0, 0, '4101101');
-- OtroImp es un impuesto específico de código CodImp; la columna Imp<CodImp> de Empresas dice si
-- la empresa lo recupera.
CREATE TABLE Compra (Id INTEGER PRIMARY KEY, Tdoc TEXT, Tventa TEXT, Rutc TEXT, Rsocial TEXT, Folio INT, Fdoc DATETIME,
    Exento INT, Neto INT, Iva INT, IvaNoRec INT, OtroImp INT, CodImp TEXT, Total INT, Pagado TEXT, Contabilizado TEXT,
    AsContableP INT, AsContableF INT, CuentaAsignada TEXT);
INSERT INTO Compra (Tdoc, Tventa, Rutc, Rsocial, Folio, Fdoc, Exento, Neto, Iva, IvaNoRec, OtroImp, CodImp, Total, Pagado, Contabilizado, AsContableP, AsContableF, CuentaAsignada) VALUES
    ('33', 'Del Giro', '33333333-3', 'Proveedor Uno SA', 501, '2026-01-20', 0, 500000, 95000, 0, 0, '', 595000, 'Si', 'Si', 4, 7, '1104101'),
    ('33', 'Del Giro', '33333333-3', 'Proveedor Uno SA', 502, '2026-04-08', 0, 400000, 76000, 0, 0, '', 476000, 'No', 'Si', 11, 0, '1104101'),
    ('33', 'Del Giro', '44444444-4', 'Proveedor Dos Ltda.', 503, '2026-04-08', 0, 200000, 38000, 0, 0, '', 238000, 'No', 'Si', 11, 0, '1104101'),
    ('61', 'Del Giro', '44444444-4', 'Proveedor Dos Ltda.', 21, '2026-04-09', 0, 50000, 9500, 0, 0, '', 59500, 'No', 'Si', 11, 0, '1104101'),
    ('33', 'Del Giro', '33333333-3', 'Proveedor Uno SA', 504, '2026-05-05', 0, 300000, 57000, 0, 0, '', 357000, 'No', 'No', 0, 0, ''),
    ('33', 'Del Giro', '55555555-5', 'Combustibles del Sur SA', 505, '2026-05-15', 10000, 100000, 19000, 0, 25000, '28', 154000, 'No', 'No', 0, 0, ''),
    ('33', 'Del Giro', '55555555-5', 'Combustibles del Sur SA', 506, '2026-05-18', 0, 50000, 0, 9500, 12000, '35', 71500, 'No', 'No', 0, 0, ''),
    ('33', 'Del Giro', '44444444-4', 'Proveedor Dos Ltda.', 507, '2026-05-25', 0, 40000, 7600, 0, 0, '', 50000, 'No', 'No', 0, 0, ''),
    ('61', 'Del Giro', '33333333-3', 'Proveedor Uno SA', 22, '2026-05-27', 0, 100000, 19000, 0, 0, '', 119000, 'No', 'No', 0, 0, '1104101');

-- Libro de inventario: el detalle de cada cuenta por mes.
CREATE TABLE Inventario (Id INTEGER PRIMARY KEY, Fecha DATETIME, Cod TEXT, Cuenta TEXT, Rut TEXT, NumDoc TEXT, "Desc" TEXT,
    Monto INT, Debito INT, Credito INT);
INSERT INTO Inventario (Fecha, Cod, Cuenta, Rut, NumDoc, "Desc", Monto, Debito, Credito) VALUES
    ('2026-12-01', '1201101', 'Muebles y Útiles', '', '', 'Escritorios y sillas', 830000, 830000, 0);

-- Trabajadores y liquidaciones emitidas (Mes AAAAMM).
CREATE TABLE Trabajadores (Rut TEXT PRIMARY KEY, Nombre TEXT, Sueldo INT, Jornada TEXT, Contrato TEXT, Salud TEXT, TipoPlan TEXT,
    Plan REAL, TasaAfp REAL, Colacion INT, Movilizacion INT, Anticipo INT, Gratificacion TEXT, Seguro TEXT);
INSERT INTO Trabajadores VALUES
    ('12345678-5', 'Ana Pérez Soto', 640000, '45', 'Indefinido', 'Normal', 'Pesos', 0, 11.44, 40000, 30000, 50000, 'Si', 'Si'),
    ('13579246-8', 'Benito Rojas Lara', 1500000, '45', 'Indefinido', 'Normal', 'Uf', 4.5, 11.44, 0, 0, 0, 'Si', 'Si'),
    ('15975346-2', 'Carla Muñoz Vera', 500000, '45', 'Plazo Fijo', 'Normal', 'Pesos', 0, 11.44, 0, 0, 0, 'No', 'Si');
CREATE TABLE Liquidaciones (Id INTEGER PRIMARY KEY, Mes INT, Rut TEXT, Imponible INT, Liquido INT);
INSERT INTO Liquidaciones (Mes, Rut, Imponible, Liquido) VALUES (202604, '12345678-5', 862222, 718055);
