-- Day's observed dollar rate (Module1.BuscarDolar/grabarDolar)
CREATE TABLE IF NOT EXISTS dolar (
  fecha DATE NOT NULL PRIMARY KEY,
  valor DECIMAL(18,4) NOT NULL
);
