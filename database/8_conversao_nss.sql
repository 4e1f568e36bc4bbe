-- Schema of legacy-to-new id maps (literal name conversao_nss in the code).
-- Plain statements, no DELIMITER: load.sh runs the file with the mariadb client, the program's first start in one Execute.
CREATE DATABASE IF NOT EXISTS conversao_nss DEFAULT CHARACTER SET utf8mb4;
USE conversao_nss;

CREATE TABLE IF NOT EXISTS alimentador (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Alimentador';
CREATE TABLE IF NOT EXISTS bairro (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Bairro';
CREATE TABLE IF NOT EXISTS caracteristica (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Característica';
CREATE TABLE IF NOT EXISTS cep_logradouro (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de CEP Logradouro';
CREATE TABLE IF NOT EXISTS condutor_bitola (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Condutor Bitola';
CREATE TABLE IF NOT EXISTS condutor_formacao (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Condutor Formação';
CREATE TABLE IF NOT EXISTS condutor_geometria (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Condutor Geometria';
CREATE TABLE IF NOT EXISTS condutor_isolacao (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Condutor Isolação';
CREATE TABLE IF NOT EXISTS condutor_material (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Condutor Material';
CREATE TABLE IF NOT EXISTS cv_condutor_formacao_bitola_u (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, id_useall_bitola INT, id_value INT
) COMMENT='Conversão de Condutor Formação Bitola';
CREATE TABLE IF NOT EXISTS cv_condutor_geomeria_bitola_u (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, id_useall_bitola INT, id_value INT
) COMMENT='Conversão de Condutor Geometria Bitola';
CREATE TABLE IF NOT EXISTS cv_material_almox_u (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon BIGINT, id_useall BIGINT,
  UNIQUE KEY iuk_id_useall (id_useall), KEY idx_id_falcon (id_falcon)
) COMMENT='Conversão de Material Almoxarifado';
CREATE TABLE IF NOT EXISTS cv_ramal_ligacao_u (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon BIGINT, id_useall VARCHAR(100),
  KEY idx_id_falcon (id_falcon), KEY idx_id_useall (id_useall)
) COMMENT='Conversão de Ramal Ligação';
CREATE TABLE IF NOT EXISTS cv_segmento_condutor_u (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon BIGINT, id_useall VARCHAR(100),
  KEY idx_id_falcon (id_falcon), KEY idx_id_useall (id_useall)
) COMMENT='Conversão de Segmento Condutor';
CREATE TABLE IF NOT EXISTS interrupcao_assimetrica (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Interrupção Assimétrica';
CREATE TABLE IF NOT EXISTS posicao_eq_seccionador (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Posição Equipamento Seccionador';
CREATE TABLE IF NOT EXISTS posicao_eq_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Posição Equipamento Transformador';
CREATE TABLE IF NOT EXISTS proprietario (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Proprietário';
CREATE TABLE IF NOT EXISTS regiao (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Região';
CREATE TABLE IF NOT EXISTS situacao_eq_seccionador (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Situação Equipamento Seccionador';
CREATE TABLE IF NOT EXISTS situacao_eq_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Situação Equipamento Transformador';
CREATE TABLE IF NOT EXISTS situacao_un_consumidor (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Situação Unidade Consumidor';
CREATE TABLE IF NOT EXISTS situacao_un_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Situação Unidade Transformador';
CREATE TABLE IF NOT EXISTS tipo_capacidade_elo_fusivel (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Capacidade Elo Fusível';
CREATE TABLE IF NOT EXISTS tipo_classe (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Classe';
CREATE TABLE IF NOT EXISTS tipo_classe_sub (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Classe Sub';
CREATE TABLE IF NOT EXISTS tipo_classe_tensao (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Classe Tensão';
CREATE TABLE IF NOT EXISTS tipo_configuracao_circuito (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Configuração Circuito';
CREATE TABLE IF NOT EXISTS tipo_controle (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Controle';
CREATE TABLE IF NOT EXISTS tipo_corrente (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Corrente';
CREATE TABLE IF NOT EXISTS tipo_fase_conexao (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Fase Conexão';
CREATE TABLE IF NOT EXISTS tipo_grupo_tensao (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Grupo Tensão';
CREATE TABLE IF NOT EXISTS tipo_jumper_segmento (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Jumper Segmento';
CREATE TABLE IF NOT EXISTS tipo_ligacao_interna_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Ligação Interna Transformador';
CREATE TABLE IF NOT EXISTS tipo_ligacao_nucleo (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Ligação Núcleo';
CREATE TABLE IF NOT EXISTS tipo_ligacao_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Ligação Transformador';
CREATE TABLE IF NOT EXISTS tipo_ligacao_ventilacao (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Ligação Ventilação';
CREATE TABLE IF NOT EXISTS tipo_meio_isolante (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Meio Isolante';
CREATE TABLE IF NOT EXISTS tipo_natureza_segmento (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Natureza Segmento';
CREATE TABLE IF NOT EXISTS tipo_ponto_notavel (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Ponto Notável';
CREATE TABLE IF NOT EXISTS tipo_posicao_estado_operacao (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Posição Estado Operação';
CREATE TABLE IF NOT EXISTS tipo_posicao_normal_operacao (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Posição Normal Operação';
CREATE TABLE IF NOT EXISTS tipo_posto_transformacao (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Posto Transformação';
CREATE TABLE IF NOT EXISTS tipo_potencia_aparente (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Potência Aparente';
CREATE TABLE IF NOT EXISTS tipo_seccionador (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Seccionador';
CREATE TABLE IF NOT EXISTS tipo_tensao (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Tensão';
CREATE TABLE IF NOT EXISTS tipo_tensao_uc (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Tensão UC';
CREATE TABLE IF NOT EXISTS tipo_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Transformador';
CREATE TABLE IF NOT EXISTS tipo_trecho_segmento (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Trecho Segmento';
CREATE TABLE IF NOT EXISTS tipo_unidade (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Unidade';
CREATE TABLE IF NOT EXISTS tipo_unidade_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, id_falcon INT, codigo_sgd VARCHAR(100), KEY (codigo_sgd)
) COMMENT='Conversão de Tipo Unidade Transformador';
