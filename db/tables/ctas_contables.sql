-- Ledger account each side of a sale's cost is booked to (D debit: cost of sales, C credit:
-- stock), kept by the company for SpContabilizacion
CREATE TABLE IF NOT EXISTS ctas_contables (
  cargadebcre CHAR(1) NOT NULL PRIMARY KEY,
  cuenta VARCHAR(20) NOT NULL DEFAULT '',
  tipcomp VARCHAR(10) NOT NULL DEFAULT '',
  descrip VARCHAR(100) NOT NULL DEFAULT ''
);
