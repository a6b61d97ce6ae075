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
-- the lists of the sales note and the entry declaration that no screen keeps: Chile's regions by number,
-- payment forms, the free zone's extension zone (its XML writes ZFE & code), customs' transport modes,
-- the Tarapaca region's communes by territorial code, container types (named TCON_ as TCON_CAMI, a truck,
-- where the entry declaration's XML stops listing containers) and procedure types
INSERT IGNORE INTO regiones (idregion, Nombre) VALUES
 (1, 'I TARAPACA'), (2, 'II ANTOFAGASTA'), (3, 'III ATACAMA'), (4, 'IV COQUIMBO'), (5, 'V VALPARAISO'),
 (6, 'VI LIBERTADOR GENERAL BERNARDO O''HIGGINS'), (7, 'VII MAULE'), (8, 'VIII BIOBIO'), (9, 'IX ARAUCANIA'),
 (10, 'X LOS LAGOS'), (11, 'XI AYSEN'), (12, 'XII MAGALLANES Y ANTARTICA CHILENA'), (13, 'XIII METROPOLITANA'),
 (14, 'XIV LOS RIOS'), (15, 'XV ARICA Y PARINACOTA'), (16, 'XVI NUBLE');
INSERT IGNORE INTO forma_pago (codigo, descrip) VALUES (1, 'CONTADO'), (2, 'CREDITO'), (3, 'SIN COSTO');
INSERT IGNORE INTO zonas_extension (idzonaextension, nombre) VALUES (81, 'ZONA FRANCA DE EXTENSION IQUIQUE');
INSERT IGNORE INTO via_transporte (codigo, descrip) VALUES
 (1, 'MARITIMA, FLUVIAL Y LACUSTRE'), (4, 'AEREO'), (5, 'POSTAL'), (6, 'FERROVIARIO'), (7, 'CARRETERO/TERRESTRE'),
 (8, 'OLEODUCTOS, GASODUCTOS'), (9, 'TENDIDO ELECTRICO'), (10, 'OTRA'), (11, 'COURIER/AEREO');
INSERT IGNORE INTO comunas (codigo, descrip) VALUES
 (1101, 'IQUIQUE'), (1107, 'ALTO HOSPICIO'), (1401, 'POZO ALMONTE'), (1402, 'CAMINA'), (1403, 'COLCHANE'),
 (1404, 'HUARA'), (1405, 'PICA');
INSERT IGNORE INTO contenedores (idcontenedor, numbre) VALUES
 ('TCON_20', 'CONTENEDOR 20 PIES'), ('TCON_40', 'CONTENEDOR 40 PIES'), ('TCON_CAMI', 'CAMION');
INSERT IGNORE INTO tramites (codigo, descrip) VALUES ('1', 'NORMAL'), ('2', 'ANTICIPADO');
