-- Schema of warehouse database (setting BD_Almox).
-- Plain statements, no DELIMITER: load.sh runs the file with the mariadb client, the program's first start in one Execute.
CREATE DATABASE IF NOT EXISTS almox DEFAULT CHARACTER SET utf8mb4;
USE almox;

CREATE TABLE IF NOT EXISTS material (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, descricao_det TEXT, unidade VARCHAR(100)
) COMMENT='Material do Almoxarifado';
CREATE TABLE IF NOT EXISTS out_details_warehouse (
  id INT AUTO_INCREMENT PRIMARY KEY, id_saida INT, id_material INT, ds_material TEXT, quantidade_saida DECIMAL(15,4)
) COMMENT='Itens da Saída do Almoxarifado';
CREATE TABLE IF NOT EXISTS out_warehouse (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, sequencia_os INT, id_ordem INT, ordem VARCHAR(100),
  sub_ordem VARCHAR(100), tipo_ordem VARCHAR(100), data DATETIME, data_requisicao DATETIME
) COMMENT='Saída do Almoxarifado';
CREATE TABLE IF NOT EXISTS report_details_warehouse (
  id INT AUTO_INCREMENT PRIMARY KEY, id_laudo INT, id_material INT, id_material_origem INT, ds_material_origem TEXT,
  quantidade_origem DECIMAL(15,4), destino VARCHAR(100), almox_destino VARCHAR(100)
) COMMENT='Itens do Laudo do Almoxarifado';
CREATE TABLE IF NOT EXISTS report_warehouse (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, sequencia_os INT, id_ordem INT, ordem VARCHAR(100),
  sub_ordem VARCHAR(100), tipo_ordem VARCHAR(100), data DATETIME, data_apontamento DATETIME
) COMMENT='Laudo do Almoxarifado';
