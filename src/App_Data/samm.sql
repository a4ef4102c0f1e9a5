CREATE TABLE cat_modelo (nombre, id_catalogo_tempario);
CREATE TABLE equ_campana (id, id_empresa, id_catalogo_tempario);
CREATE TABLE equ_equipo (serie, id_campana, realizado);
-- Example rows
INSERT INTO cat_modelo VALUES ('Modelo A', 7), ('Modelo C', 8);
INSERT INTO equ_campana VALUES (1, 1, 7);
INSERT INTO equ_equipo VALUES ('S-001', 1, 0), ('S-002', 1, 1);
