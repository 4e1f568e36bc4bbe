-- Schema of billing database (setting BD_FatWin).
-- Plain statements, no DELIMITER: load.sh runs the file with the mariadb client, the program's first start in one Execute.
CREATE DATABASE IF NOT EXISTS fatwin DEFAULT CHARACTER SET utf8mb4;
USE fatwin;

CREATE TABLE IF NOT EXISTS nf (
  id INT AUTO_INCREMENT PRIMARY KEY, grupo VARCHAR(100), mesano_ref INT, unid_id INT, codclas VARCHAR(100),
  conta VARCHAR(100), dataleit DATETIME, dataleitant DATETIME, irrigacao_aquicultura TINYINT(1) DEFAULT 0,
  itensserv TEXT, livro VARCHAR(100), parcialmente_cativo TINYINT(1) DEFAULT 0, ta VARCHAR(100),
  tarifa_branca TINYINT(1) DEFAULT 0, zona VARCHAR(100)
) COMMENT='Nota Fiscal';
