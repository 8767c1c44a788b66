-- Support database (suporte\suporte.mdb; connection cnSuporte). Run with: sqlite3 suporte.mdb < suporte.sql

BEGIN;
CREATE TABLE combustivel (
  codcomb BYTE PRIMARY KEY,
  descomb TEXT(20)
);
INSERT INTO combustivel (codcomb, descomb) VALUES (1,'GASOLINA'),(2,'ÁLCOOL'),(3,'DIESEL'),(4,'GÁS NATURAL'),(5,'FLEX');
COMMIT;
