-- Procedure types of a declaration (tramite)
CREATE TABLE IF NOT EXISTS tramites (
  codigo VARCHAR(5) NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT ''
);
