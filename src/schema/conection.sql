-- Station settings (conection.mdb in the program's current folder; connection cnConection).
-- Run with: sqlite3 conection.mdb < conection.sql

BEGIN;
CREATE TABLE tabela (
  nomepasta    TEXT(255),
  usuariologin LONG DEFAULT 0
);
INSERT INTO tabela (nomepasta, usuariologin) VALUES (NULL, 0);
COMMIT;
