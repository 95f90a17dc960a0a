-- Sugerencias de glosa (la primera columna es la glosa).
CREATE TABLE Auto (Glosa TEXT);
INSERT INTO Auto VALUES ('Pago de facturas'), ('Cobro de facturas'), ('Compra de mercaderías'), ('Venta de mercaderías');
