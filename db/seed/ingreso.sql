-- Lists of the entry declaration (frmDocumentosIngreso): outside bodies and warehouse keepers
INSERT IGNORE INTO organismos (codigo, descrip) VALUES
 ('1', 'SAG'), ('2', 'ISP'), ('3', 'SEREMI SALUD'), ('4', 'SERNAPESCA'), ('5', 'SEC');
INSERT IGNORE INTO almacenistas (codigo, descrip) VALUES
 (1, 'SIN ALMACENISTA'), (2, 'ALMACENISTA ZONA FRANCA'), (3, 'DEPOSITO FRANCO IQUIQUE');
