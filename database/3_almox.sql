-- Schema of warehouse database (setting BD_Almox).
-- Plain statements, one per `;` at line end (also run one by one by the program's first start).
CREATE DATABASE IF NOT EXISTS almox DEFAULT CHARACTER SET utf8mb4;
USE almox;

CREATE TABLE IF NOT EXISTS material (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, descricao_det TEXT, unidade VARCHAR(100)
) COMMENT='Material do Almoxarifado';
CREATE TABLE IF NOT EXISTS out_details_warehouse (
  id INT AUTO_INCREMENT PRIMARY KEY, id_saida_almox INT, id_material INT, ds_material TEXT,
  quantidade_saida DECIMAL(15,4)
) COMMENT='Itens da Saída do Almoxarifado';
CREATE TABLE IF NOT EXISTS report_details_warehouse (
  id INT AUTO_INCREMENT PRIMARY KEY, id_laudo_almox INT, id_material_origem INT, ds_material_origem TEXT,
  quantidade_origem DECIMAL(15,4), destino VARCHAR(100), almox_destino VARCHAR(100)
) COMMENT='Itens do Laudo do Almoxarifado';
