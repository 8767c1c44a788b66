-- Support database (suporte\suporte.mdb; connection cnSuporte). Run with: sqlite3 suporte.mdb < suporte.sql

BEGIN;
CREATE TABLE combustivel (
  codcomb BYTE PRIMARY KEY,
  descomb TEXT(20)
);
INSERT INTO combustivel (codcomb, descomb) VALUES (1,'GASOLINA'),(2,'ÁLCOOL'),(3,'DIESEL'),(4,'GÁS NATURAL'),(5,'FLEX');
CREATE TABLE veiculos (
  codigo     LONG PRIMARY KEY,
  tipo       TEXT(1),
  marca      TEXT(30),
  descr      TEXT(60),
  codigofipe DOUBLE
);
INSERT INTO veiculos (codigo, tipo, marca, descr, codigofipe) VALUES (1,'A','VOLKSWAGEN','GOL 1.0',0),(2,'A','FIAT','UNO 1.0',0),(3,'A','CHEVROLET','ONIX 1.0',0);
COMMIT;
