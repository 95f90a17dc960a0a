-- Instituciones de salud y cajas de compensación.
CREATE TABLE RemuSalud (id INTEGER PRIMARY KEY, Codigo TEXT, Nombre TEXT);
INSERT INTO RemuSalud (Codigo, Nombre) VALUES ('07', 'Fonasa'), ('01', 'Banmédica'), ('02', 'Consalud'), ('03', 'Colmena');
CREATE TABLE RemuCCAF (id INTEGER PRIMARY KEY, Codigo TEXT, Nombre TEXT);
INSERT INTO RemuCCAF (Codigo, Nombre) VALUES ('00', 'Sin CCAF'), ('01', 'Los Andes'), ('02', 'La Araucana'), ('03', 'Los Héroes');
-- Índices del mes (Mes AAAAMM): valor de la UF y tope mensual de la gratificación.
CREATE TABLE RemuIndices (Mes INT PRIMARY KEY, Uf REAL, TopeGratificacion INT);
INSERT INTO RemuIndices VALUES (202601, 39200, 209396), (202602, 39300, 209396), (202603, 39400, 209396), (202604, 39500, 209396),
    (202605, 39600, 209396), (202606, 39700, 209396), (202607, 39800, 209396), (202608, 39900, 209396),
    (202609, 40000, 209396), (202610, 40100, 209396), (202611, 40200, 209396), (202612, 40300, 209396);
