-- Empresa de ejemplo, ejercicio 2026.
CREATE TABLE Empresas (RutEmp TEXT, NombreEmp TEXT, GiroEmpresa TEXT, DomicilioEmp TEXT, CiudadEmp TEXT,
    RegionEmp TEXT, CorreoEmp TEXT, FonoEmp TEXT, Campo1 TEXT, "1m" TEXT, "1c" TEXT);
INSERT INTO Empresas VALUES ('765432105', 'Comercial Ejemplo Ltda.', 'Venta de artículos de oficina', 'Av. Libertad 123',
    'Concepción', 'Biobío', 'contacto@ejemplo.cl', '412345678', '2026', '10-03-2026', '02-01-2026');

CREATE TABLE PCuenta (Cod TEXT PRIMARY KEY, Descr TEXT, Cm TEXT);
INSERT INTO PCuenta VALUES
    ('1101101', 'Caja', '0'), ('1102101', 'Clientes', '0'), ('1103103', 'Iva Crédito Fiscal', '0'),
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
