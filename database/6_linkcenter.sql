-- Schema of commercial database (setting BD_LinkCenter).
-- Plain statements, no DELIMITER: load.sh runs the file with the mariadb client, the program's first start in one Execute.
CREATE DATABASE IF NOT EXISTS linkcenter DEFAULT CHARACTER SET utf8mb4;
USE linkcenter;

CREATE TABLE IF NOT EXISTS os_comercial (
  id INT AUTO_INCREMENT PRIMARY KEY, sequencia_os INT, id_os_comercial INT, id_sub_os_comercial INT,
  class_comercial TEXT, status_os_comercial VARCHAR(100), status_sub_os_comercial VARCHAR(100), dt_execucao DATETIME
) COMMENT='Ordem de Serviço Comercial';
CREATE TABLE IF NOT EXISTS uc (
  id INT AUTO_INCREMENT PRIMARY KEY, id_antigo BIGINT, zlc VARCHAR(100), KEY (id_antigo)
) COMMENT='Unidade Consumidora';
