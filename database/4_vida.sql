-- Schema of asset-order database (setting BD_Vida).
-- Plain statements, no DELIMITER: load.sh runs the file with the mariadb client, the program's first start in one Execute.
CREATE DATABASE IF NOT EXISTS vida DEFAULT CHARACTER SET utf8mb4;
USE vida;

CREATE TABLE IF NOT EXISTS ordem (
  id INT AUTO_INCREMENT PRIMARY KEY, id_ordem_bd_vida INT, cod_ordem_bd_vida VARCHAR(100),
  sub_ordem_bd_vida VARCHAR(100), modelo_ordem_bd_vida VARCHAR(100), descricao_bd_vida TEXT, motivo_bd_vida TEXT,
  beneficiado_bd_vida TEXT, acoc_dt_emissao_bd_vida DATETIME, id_orcamento_string_bd_vida INT
) COMMENT='Ordem';
