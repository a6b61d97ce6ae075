-- Products made by a production report, one an item
CREATE TABLE IF NOT EXISTS detinformeprod (
  idinforme INT NOT NULL,
  item INT NOT NULL,
  idproducto VARCHAR(16) NOT NULL,
  cantidad DECIMAL(18,2) NOT NULL DEFAULT 0,
  descrip VARCHAR(200) NOT NULL DEFAULT '',
  PRIMARY KEY (idinforme, item)
);
