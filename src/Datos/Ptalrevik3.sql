-- Sugerencias de glosa (la primera columna es la glosa).
CREATE TABLE Auto (Glosa TEXT);
INSERT INTO Auto VALUES ('Pago a proveedores'), ('Cobro a clientes'), ('Depósito en banco');
