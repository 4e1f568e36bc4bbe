-- Schema of commercial database (setting BD_LinkCenter).
-- Plain statements, one per `;` at line end (also run one by one by the program's first start).
CREATE DATABASE IF NOT EXISTS linkcenter DEFAULT CHARACTER SET utf8mb4;
USE linkcenter;

CREATE TABLE IF NOT EXISTS uc (
  id INT AUTO_INCREMENT PRIMARY KEY, id_antigo BIGINT, zlc VARCHAR(100), KEY (id_antigo)
) COMMENT='Unidade Consumidora';
