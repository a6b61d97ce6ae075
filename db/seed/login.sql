-- Seed data: the first user to log in with (ADMIN / admin) and the company row of datos_emp.
INSERT IGNORE INTO vendedor (codigo, descrip, comision, nivel, clave, bodega, usuario, pass, empresa)
VALUES (1, 'ADMIN', 0, 3, 'admin', 0, 'admin', 'admin', 76123456);
INSERT IGNORE INTO datos_emp (rut, digv, nombre, rutr1, digr1, nom1, descripr, impley, iva, numcon, feccon, tipgar,
  numgar, anogar, direccion, fifo)
VALUES (76123456, '0', 'EMPRESA USUARIA ZONA FRANCA', 0, '', '', '', 19, 19, 0, '2020-01-01', 'GLOBAL', 0, 2020, 'IQUIQUE', 1);
