-- Schema of CEP / address database (setting BD_Cep_Nss).
-- Plain statements, no DELIMITER: load.sh runs the file with the mariadb client, the program's first start in one Execute.
CREATE DATABASE IF NOT EXISTS cep_nss DEFAULT CHARACTER SET utf8mb4;
USE cep_nss;

CREATE TABLE IF NOT EXISTS bairro (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, id_antigo BIGINT, id_antigo_cidade BIGINT, id_cidade INT,
  ds_cidade TEXT, id_distrito INT, ds_distrito TEXT, id_uf INT, sg_uf VARCHAR(100), ds_uf TEXT, livro INT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, KEY (id_antigo)
) COMMENT='Cadastro de Bairro';
CREATE TABLE IF NOT EXISTS cidade (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, cep_unico TINYINT(1) DEFAULT 0, ibge VARCHAR(100),
  id_antigo BIGINT, id_uf INT, sg_uf VARCHAR(100), ds_uf TEXT, zona INT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, KEY (id_antigo)
) COMMENT='Cadastro de Cidade';
CREATE TABLE IF NOT EXISTS cv_tplogra_u (
  id INT AUTO_INCREMENT PRIMARY KEY, id_sigla VARCHAR(100), id_tplogra INT
) COMMENT='Cadastro de Tipo de Logradouro';
CREATE TABLE IF NOT EXISTS distrito (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, id_antigo BIGINT, id_cidade INT, ds_cidade TEXT, id_uf INT,
  sg_uf VARCHAR(100), ds_uf TEXT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, KEY (id_antigo)
) COMMENT='Cadastro de Distrito';
CREATE TABLE IF NOT EXISTS logradouro (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, cep VARCHAR(100), id_antigo BIGINT, id_bairro INT,
  ds_bairro TEXT, id_cidade INT, ds_cidade TEXT, id_distrito INT, ds_distrito TEXT, id_tplogra INT,
  sg_tplogra VARCHAR(100), ds_tplogra TEXT, id_uf INT, sg_uf VARCHAR(100), ds_uf TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, KEY (id_antigo)
) COMMENT='Cadastro de Logradouro';
CREATE TABLE IF NOT EXISTS tplogra (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT
) COMMENT='Cadastro de Tipo de Logradouro';
CREATE TABLE IF NOT EXISTS uf (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT
) COMMENT='Cadastro de UF';
