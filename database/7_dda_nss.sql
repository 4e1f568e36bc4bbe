-- Schema of BDGD/DDA code database (setting BD_Dda_Nss); its tables are named by cf_falcon_dda rows.
-- Plain statements, no DELIMITER: load.sh runs the file with the mariadb client, the program's first start in one Execute.
CREATE DATABASE IF NOT EXISTS dda_nss DEFAULT CHARACTER SET utf8mb4;
USE dda_nss;

CREATE TABLE IF NOT EXISTS tclaten (
  id INT AUTO_INCREMENT PRIMARY KEY, cod_id VARCHAR(100), id_aneel VARCHAR(100), descr TEXT, descricao TEXT,
  ten DECIMAL(15,4), ativo TINYINT(1) DEFAULT 1
) COMMENT='Tabela DDA TCLATEN';
CREATE TABLE IF NOT EXISTS tcor (
  id INT AUTO_INCREMENT PRIMARY KEY, cod_id VARCHAR(100), id_aneel VARCHAR(100), descr TEXT, descricao TEXT,
  cor DECIMAL(15,4), ativo TINYINT(1) DEFAULT 1
) COMMENT='Tabela DDA TCOR';
CREATE TABLE IF NOT EXISTS testalt (
  id INT AUTO_INCREMENT PRIMARY KEY, cod_id VARCHAR(100), id_aneel VARCHAR(100), descr TEXT, descricao TEXT,
  alt DECIMAL(15,4), ativo TINYINT(1) DEFAULT 1
) COMMENT='Tabela DDA TESTALT';
CREATE TABLE IF NOT EXISTS testesf (
  id INT AUTO_INCREMENT PRIMARY KEY, cod_id VARCHAR(100), id_aneel VARCHAR(100), descr TEXT, descricao TEXT,
  esf DECIMAL(15,4), ativo TINYINT(1) DEFAULT 1
) COMMENT='Tabela DDA TESTESF';
CREATE TABLE IF NOT EXISTS tfascon (
  id INT AUTO_INCREMENT PRIMARY KEY, cod_id VARCHAR(100), id_aneel VARCHAR(100), descr TEXT, descricao TEXT,
  quant_fios INT, fases VARCHAR(100), ativo TINYINT(1) DEFAULT 1
) COMMENT='Tabela DDA TFASCON';
CREATE TABLE IF NOT EXISTS tpotaprt (
  id INT AUTO_INCREMENT PRIMARY KEY, cod_id VARCHAR(100), id_aneel VARCHAR(100), descr TEXT, descricao TEXT,
  pot DECIMAL(15,4), ativo TINYINT(1) DEFAULT 1
) COMMENT='Tabela DDA TPOTAPRT';
CREATE TABLE IF NOT EXISTS tpotrtv (
  id INT AUTO_INCREMENT PRIMARY KEY, cod_id VARCHAR(100), id_aneel VARCHAR(100), descr TEXT, descricao TEXT,
  pot DECIMAL(15,4), ativo TINYINT(1) DEFAULT 1
) COMMENT='Tabela DDA TPOTRTV';
CREATE TABLE IF NOT EXISTS tten (
  id INT AUTO_INCREMENT PRIMARY KEY, cod_id VARCHAR(100), id_aneel VARCHAR(100), descr TEXT, descricao TEXT,
  ten DECIMAL(15,4), ativo TINYINT(1) DEFAULT 1
) COMMENT='Tabela DDA TTEN';
CREATE TABLE IF NOT EXISTS tuni (
  id INT AUTO_INCREMENT PRIMARY KEY, cod_id VARCHAR(100), id_aneel VARCHAR(100), descr TEXT, descricao TEXT,
  unidade VARCHAR(100), ativo TINYINT(1) DEFAULT 1
) COMMENT='Tabela DDA TUNI';
