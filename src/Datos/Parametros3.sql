-- Instituciones de salud y cajas de compensación.
CREATE TABLE RemuSalud (id INTEGER PRIMARY KEY, Codigo TEXT, Nombre TEXT);
INSERT INTO RemuSalud (Codigo, Nombre) VALUES ('07', 'Fonasa'), ('01', 'Banmédica'), ('02', 'Consalud'), ('03', 'Colmena');
CREATE TABLE RemuCCAF (id INTEGER PRIMARY KEY, Codigo TEXT, Nombre TEXT);
INSERT INTO RemuCCAF (Codigo, Nombre) VALUES ('00', 'Sin CCAF'), ('01', 'Los Andes'), ('02', 'La Araucana'), ('03', 'Los Héroes');
