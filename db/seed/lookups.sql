-- Seed data: the lookup rows that the code expects by number or sigla (document types 101/104/201/...
-- by menu group, currency 13, units 10/11/33, country 997, origins EXT/RDP/ZFE/OZF, the SVE descriptors
-- that frmCargaCodigos and cargadescripcion name).
INSERT IGNORE INTO tipodoc (doc, codigo, descrip, impuesto, origen, destino, venta, tipo) VALUES
 (1, 101, 'INGRESO DESDE EL EXTRANJERO', 0, 'EXT', NULL, 0, 1),
 (2, 101, 'INGRESO DESDE EL RESTO DEL PAIS', 0, 'RDP', NULL, 0, 1),
 (3, 104, 'INFORME DE PRODUCCION', 0, 'EXT', NULL, 0, 1),
 (4, 201, 'SALIDA AL EXTRANJERO', 0, 'EXT', 'EXT', 0, 2),
 (6, 201, 'SALIDA A ZONA FRANCA DE EXTENSION', 0, 'EXT', 'ZFE', 0, 2),
 (8, 201, 'SALIDA AL RESTO DEL PAIS', 1, 'EXT', 'RDP', 0, 2),
 (9, 202, 'SALIDA POR VENTA', 1, 'EXT', 'RDP', 1, 2),
 (10, 203, 'SALIDA ESPECIAL', 0, 'EXT', 'OZF', 0, 2),
 (7, 301, 'SALIDA A MODULO', 0, 'EXT', 'ZFE', 0, 3),
 (5, 401, 'TRASPASO DE MODULO A RECINTO', 0, 'ZFE', 'EXT', 0, 3),
 (16, 402, 'AJUSTE', 0, 'EXT', 'EXT', 0, 3);
INSERT IGNORE INTO documentos (documentos, nombre) VALUES
 (101, 'DECLARACION DE INGRESO'), (104, 'INFORME DE PRODUCCION'), (201, 'DECLARACION DE SALIDA'),
 (202, 'SALIDA POR VENTA'), (203, 'SALIDA ESPECIAL'), (301, 'SALIDA A MODULO'), (401, 'TRASPASO'), (402, 'AJUSTE');
INSERT IGNORE INTO procedencias (sigla, Nombre) VALUES
 ('EXT', 'EXTRANJERO'), ('RDP', 'RESTO DEL PAIS'), ('ZFE', 'ZONA FRANCA DE EXTENSION'), ('OZF', 'OTRAS ZONAS FRANCAS');
INSERT IGNORE INTO monedas (codigo, descrip, sigla) VALUES (13, 'DOLAR USA', 'USD');
INSERT IGNORE INTO unidades (codigo, descrip, sigla) VALUES (10, 'UNIDAD', 'U'), (11, 'DOCENA', 'DOC'), (33, 'SET', 'SET');
INSERT IGNORE INTO pais (codigo, descrip) VALUES (997, 'CHILE');
INSERT IGNORE INTO aduanas (codigo, descrip) VALUES (7, 'IQUIQUE');
INSERT IGNORE INTO descriptor (codigo, descrip, tipo) VALUES
 (1, 'NOMBRE', 'M'), (2, 'MODELO', 'M'), (3, 'TIPO', 'M'), (4, 'MARCA', 'M'), (23, 'COD.PROD', 'M'), (24, 'INF.ADIC.', 'M');
-- the free zone's precincts, which no screen keeps and a warehouse (Mantenciones/Bodegas) needs
INSERT IGNORE INTO recintos (codigo, descrip) VALUES ('01', 'RECINTO AMURALLADO'), ('02', 'BARRIO INDUSTRIAL');
