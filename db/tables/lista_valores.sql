-- Values of the descriptors that take them from a list (SpListaValores)
CREATE TABLE IF NOT EXISTS lista_valores (
  lista CHAR(2) NOT NULL,
  codigo VARCHAR(10) NOT NULL,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (lista, codigo)
);
