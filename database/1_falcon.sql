-- Schema of the main database (setting BD_Falcon): network register, registration tables and the engine's own tables.
-- Plain statements, no DELIMITER: load.sh runs the file with the mariadb client, the program's first start in one Execute.
CREATE DATABASE IF NOT EXISTS falcon DEFAULT CHARACTER SET utf8mb4;
USE falcon;

CREATE TABLE IF NOT EXISTS alimentador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, atipico TINYINT(1) DEFAULT 0,
  id_antigo BIGINT, id_antigo_barramento BIGINT, id_antigo_subestacao VARCHAR(100),
  id_antigo_un_seccionador VARCHAR(100), id_barramento INT, sg_barramento VARCHAR(100), ds_barramento TEXT,
  id_distribuidora INT, sg_distribuidora VARCHAR(100), ds_distribuidora TEXT, id_ponto_notavel INT,
  sg_ponto_notavel VARCHAR(100), ds_ponto_notavel TEXT, id_proprietario INT, sg_proprietario VARCHAR(100),
  ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT, id_relacao_corrente INT,
  ds_relacao_corrente TEXT, id_relacao_potencia INT, ds_relacao_potencia TEXT, id_situacao_alimentador INT,
  sg_situacao_alimentador VARCHAR(100), ds_situacao_alimentador TEXT, id_subestacao INT, sg_subestacao VARCHAR(100),
  ds_subestacao TEXT, id_tipo_corrente INT, ds_tipo_corrente TEXT, vl_tipo_corrente DECIMAL(15,4),
  id_tipo_funcao_alimentador INT, sg_tipo_funcao_alimentador VARCHAR(100), ds_tipo_funcao_alimentador TEXT,
  id_tipo_grupo_tensao INT, sg_tipo_grupo_tensao VARCHAR(100), ds_tipo_grupo_tensao TEXT, id_tipo_tensao_nominal INT,
  ds_tipo_tensao_nominal TEXT, vl_tipo_tensao_nominal DECIMAL(15,4), id_tipo_tensao_operacao INT,
  ds_tipo_tensao_operacao TEXT, vl_tipo_tensao_operacao DECIMAL(15,4), id_un_seccionador INT, ds_un_seccionador TEXT,
  in_un_seccionador TEXT, reconfigurado TINYINT(1) DEFAULT 0, vl_r_f0 DECIMAL(15,4), vl_r_f1 DECIMAL(15,4),
  vl_r_f2 DECIMAL(15,4), vl_r_f3 DECIMAL(15,4), vl_tensao_operacao DECIMAL(15,4), posicao INT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro de Alimentador';
CREATE TABLE IF NOT EXISTS area_atuacao (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, sigla VARCHAR(100), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Área de Atuação';
CREATE TABLE IF NOT EXISTS auditoria (
  id INT AUTO_INCREMENT PRIMARY KEY, tabela VARCHAR(100), id_registro INT, operacao VARCHAR(20), dados TEXT,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora DATETIME
) COMMENT='Auditoria dos Cadastros';
CREATE TABLE IF NOT EXISTS barramento (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_antigo BIGINT,
  id_antigo_subestacao VARCHAR(100), id_condutor_bitola INT, sg_condutor_bitola VARCHAR(100),
  ds_condutor_bitola TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100), ds_distribuidora TEXT,
  id_proprietario INT, sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100),
  ds_regiao TEXT, id_situacao_barramento INT, sg_situacao_barramento VARCHAR(100), ds_situacao_barramento TEXT,
  id_subestacao INT, sg_subestacao VARCHAR(100), ds_subestacao TEXT, id_tipo_barramento INT,
  sg_tipo_barramento VARCHAR(100), ds_tipo_barramento TEXT, id_tipo_classe_tensao INT, ds_tipo_classe_tensao TEXT,
  vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_instalacao INT, sg_tipo_instalacao VARCHAR(100),
  ds_tipo_instalacao TEXT, id_tipo_isolacao_barramento INT, sg_tipo_isolacao_barramento VARCHAR(100),
  ds_tipo_isolacao_barramento TEXT, id_tipo_material_barramento INT, sg_tipo_material_barramento VARCHAR(100),
  ds_tipo_material_barramento TEXT, id_tipo_tensao INT, ds_tipo_tensao TEXT, vl_tipo_tensao DECIMAL(15,4),
  vl_z_r0 DECIMAL(15,4), vl_z_r1 DECIMAL(15,4), vl_z_x0 DECIMAL(15,4), vl_z_x1 DECIMAL(15,4),
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro de Barramento';
CREATE TABLE IF NOT EXISTS caracteristica (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_antigo_descricao VARCHAR(100),
  id_antigo_sigla VARCHAR(100), id_estrutura_altura INT, ds_estrutura_altura TEXT, vl_estrutura_altura DECIMAL(15,4),
  id_estrutura_esforco INT, ds_estrutura_esforco TEXT, vl_estrutura_esforco DECIMAL(15,4), id_estrutura_material INT,
  sg_estrutura_material VARCHAR(100), ds_estrutura_material TEXT, id_estrutura_tipo INT,
  sg_estrutura_tipo VARCHAR(100), ds_estrutura_tipo TEXT, id_material_almox INT, ds_material_almox TEXT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Caracteristica';
CREATE TABLE IF NOT EXISTS cf_dados_falcon_dda (
  id INT AUTO_INCREMENT PRIMARY KEY, id_dda INT, ds_dda TEXT, id_falcon INT, ds_falcon TEXT, tb_dda VARCHAR(100),
  tb_falcon VARCHAR(100), td_dda VARCHAR(100), td_falcon VARCHAR(100), vigencia DATETIME,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Configuração dos Dados Falcon vs DDA';
CREATE TABLE IF NOT EXISTS cf_falcon_dda (
  id INT AUTO_INCREMENT PRIMARY KEY, ds_dda TEXT, ds_falcon TEXT, tb_dda VARCHAR(100), tb_falcon VARCHAR(100),
  vigencia DATETIME, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Configuração das Tabelas Falcon vs DDA';
CREATE TABLE IF NOT EXISTS clientes_medidores_pendentes (
  id INT AUTO_INCREMENT PRIMARY KEY, dt_movimento DATETIME, id_eq_medidor_new INT, id_eq_medidor_old INT,
  id_os_fatd INT, id_seq_fatd INT, id_sub_os_fatd INT, id_tipo_grupo_tensao INT, verifica TINYINT(1) DEFAULT 0,
  descricao TEXT, zona INT, livro INT, conta VARCHAR(100), os_concluida_aprovada TINYINT(1) DEFAULT 0, id_falcon INT,
  dt_conexao DATETIME, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Clientes Medidores Pendentes';
CREATE TABLE IF NOT EXISTS clientes_pendentes (
  id INT AUTO_INCREMENT PRIMARY KEY, conta VARCHAR(100), dt_inicio DATETIME, dt_termino DATETIME, id_pat INT,
  ds_pat TEXT, id_saida_almox INT, ds_saida_almox TEXT, livro INT, nome TEXT,
  os_concluida_aprovada TINYINT(1) DEFAULT 0, zona INT, descricao TEXT, dt_conexao DATETIME, id_eq_medidor INT,
  id_falcon INT, id_os_fatd INT, id_seq_fatd INT, id_sub_os_fatd INT, id_tipo_grupo_tensao INT,
  verifica TINYINT(1) DEFAULT 0, filter_all TINYINT(1) DEFAULT 0, filter_news TINYINT(1) DEFAULT 0,
  filter_uc_situation TINYINT(1) DEFAULT 0, filter_verify TINYINT(1) DEFAULT 0, filter_zlcs TINYINT(1) DEFAULT 0,
  sg_eq_medidor VARCHAR(100), dt_movimento DATETIME, id_situacao_un_consumidor INT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Clientes Pendentes';
CREATE TABLE IF NOT EXISTS clientes_pendentes_desativacao (
  id INT AUTO_INCREMENT PRIMARY KEY, conta VARCHAR(100), descricao TEXT, dt_movimento DATETIME, id_eq_medidor INT,
  id_os_fatd INT, id_ramal_ligacao INT, id_seq_fatd INT, id_sub_os_fatd INT, livro INT,
  verifica TINYINT(1) DEFAULT 0, zona INT, os_concluida_aprovada TINYINT(1) DEFAULT 0, id_falcon INT,
  dt_conexao DATETIME, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Clientes Pendentes Desativação';
CREATE TABLE IF NOT EXISTS clientes_pendentes_ligacao (
  id INT AUTO_INCREMENT PRIMARY KEY, conta VARCHAR(100), descricao TEXT, dt_conexao DATETIME, dt_ligacao DATETIME,
  id_eq_medidor INT, id_falcon INT, id_os_fatd INT, id_saida_almox INT, ds_saida_almox TEXT, id_seq_fatd INT, id_sub_os_fatd INT,
  id_tipo_grupo_tensao INT, livro INT, verifica TINYINT(1) DEFAULT 0, zona INT,
  os_concluida_aprovada TINYINT(1) DEFAULT 0, dt_movimento DATETIME, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Clientes Pendentes Ligação';
CREATE TABLE IF NOT EXISTS clientes_pendentes_outros (
  id INT AUTO_INCREMENT PRIMARY KEY, conta VARCHAR(100), descricao TEXT, dt_movimento DATETIME, id_eq_medidor INT,
  id_os_fatd INT, id_saida_almox INT, ds_saida_almox TEXT, id_seq_fatd INT, id_sub_os_fatd INT, livro INT, verifica TINYINT(1) DEFAULT 0,
  zona INT, os_concluida_aprovada TINYINT(1) DEFAULT 0, id_falcon INT, dt_conexao DATETIME,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Clientes Pendentes Outros';
CREATE TABLE IF NOT EXISTS clientes_pendentes_troca (
  id INT AUTO_INCREMENT PRIMARY KEY, conta VARCHAR(100), descricao TEXT, dt_movimento DATETIME, id_eq_medidor INT,
  sg_eq_medidor VARCHAR(100), ds_eq_medidor TEXT, id_os_fatd INT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT,
  id_seq_fatd INT, id_seq_sub_fatd INT, id_sub_os_fatd INT, id_tipo_padrao_medicao INT, sg_tipo_padrao_medicao VARCHAR(100),
  ds_tipo_padrao_medicao TEXT, livro INT, os_ds_class_comercial TEXT, os_ds_class_comercial_sub TEXT,
  os_id_class_comercial TEXT, os_id_class_comercial_sub TEXT, verifica TINYINT(1) DEFAULT 0, zona INT,
  os_concluida_aprovada TINYINT(1) DEFAULT 0, id_falcon INT, dt_conexao DATETIME, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Clientes Pendentes Troca';
CREATE TABLE IF NOT EXISTS clientes_ramal_pendentes (
  id INT AUTO_INCREMENT PRIMARY KEY, conta VARCHAR(100), descricao TEXT, dt_movimento DATETIME, id_eq_medidor INT,
  id_os_fatd INT, id_saida_almox INT, ds_saida_almox TEXT, id_seq_fatd INT, id_sub_os_fatd INT, livro INT, verifica TINYINT(1) DEFAULT 0,
  zona INT, os_concluida_aprovada TINYINT(1) DEFAULT 0, id_falcon INT, dt_conexao DATETIME, id_ramal_ligacao INT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Clientes Ramal Pendentes';
CREATE TABLE IF NOT EXISTS cnf_usuario_coluna (
  id INT AUTO_INCREMENT PRIMARY KEY, grade VARCHAR(100), coluna VARCHAR(100), indice INT, id_usuario INT
) COMMENT='Ordem das Colunas das Grades por Usuário';
CREATE TABLE IF NOT EXISTS colaborador (
  id INT AUTO_INCREMENT PRIMARY KEY, id_user INT, descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Colaborador';
CREATE TABLE IF NOT EXISTS condutor_bitola (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Bitola do Condutor';
CREATE TABLE IF NOT EXISTS condutor_formacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Formação do Condutor';
CREATE TABLE IF NOT EXISTS condutor_geometria (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Geometria do Condutor';
CREATE TABLE IF NOT EXISTS condutor_isolacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Isolação do Condutor';
CREATE TABLE IF NOT EXISTS condutor_material (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Material do Condutor';
CREATE TABLE IF NOT EXISTS configuracoes (
  id INT AUTO_INCREMENT PRIMARY KEY, chave VARCHAR(100), valor TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Configurações do Sistema';
CREATE TABLE IF NOT EXISTS conjunto_eletrico (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_antigo BIGINT, id_distribuidora INT,
  sg_distribuidora VARCHAR(100), ds_distribuidora TEXT, sistema_interligado TINYINT(1) DEFAULT 0,
  sistema_subterraneo TINYINT(1) DEFAULT 0, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255),
  data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro de Conjunto Elétrico';
CREATE TABLE IF NOT EXISTS conjunto_medicao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, arquivo_simbologia TEXT, d_angulo DOUBLE,
  d_fixar TINYINT(1) DEFAULT 0, d_nox DOUBLE, d_noy DOUBLE, dt_compra DATETIME, dt_fabricacao DATETIME,
  dt_inspencao DATETIME, dt_instalacao DATETIME, dt_movimentacao DATETIME, dt_retirado DATETIME, f_nox DOUBLE,
  f_noy DOUBLE, id_alimentador INT, sg_alimentador VARCHAR(100), ds_alimentador TEXT, id_conjunto_eletrico INT,
  sg_conjunto_eletrico VARCHAR(100), ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100),
  ds_distribuidora TEXT, id_fabricante INT, sg_fabricante VARCHAR(100), ds_fabricante TEXT, id_material_almox INT,
  ds_material_almox TEXT, id_ponto_notavel INT, sg_ponto_notavel VARCHAR(100), ds_ponto_notavel TEXT,
  id_posicao_conjunto_medicao INT, sg_posicao_conjunto_medicao VARCHAR(100), ds_posicao_conjunto_medicao TEXT,
  id_proprietario INT, sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100),
  ds_regiao TEXT, id_relacao_corrente INT, ds_relacao_corrente TEXT, id_relacao_tensao INT, ds_relacao_tensao TEXT,
  id_relacao_transformacao INT, ds_relacao_transformacao TEXT, id_situacao_conjunto_medicao INT,
  sg_situacao_conjunto_medicao VARCHAR(100), ds_situacao_conjunto_medicao TEXT, id_subestacao INT,
  sg_subestacao VARCHAR(100), ds_subestacao TEXT, id_tipo_classe_exatidao INT, ds_tipo_classe_exatidao TEXT,
  id_tipo_classe_tensao INT, ds_tipo_classe_tensao TEXT, vl_tipo_classe_tensao DECIMAL(15,4),
  id_tipo_conjunto_medicao INT, sg_tipo_conjunto_medicao VARCHAR(100), ds_tipo_conjunto_medicao TEXT,
  id_tipo_grupo_tensao INT, sg_tipo_grupo_tensao VARCHAR(100), ds_tipo_grupo_tensao TEXT, id_tipo_instalacao INT,
  sg_tipo_instalacao VARCHAR(100), ds_tipo_instalacao TEXT, id_tipo_local_instalacao INT,
  sg_tipo_local_instalacao VARCHAR(100), ds_tipo_local_instalacao TEXT, id_tipo_meio_isolante INT,
  sg_tipo_meio_isolante VARCHAR(100), ds_tipo_meio_isolante TEXT, id_tipo_tensao INT, ds_tipo_tensao TEXT,
  vl_tipo_tensao DECIMAL(15,4), id_tipo_unidade INT, sg_tipo_unidade VARCHAR(100), ds_tipo_unidade TEXT,
  massa DECIMAL(15,4), modelo VARCHAR(100), nr_serie VARCHAR(100), posicao INT, t_angulo DOUBLE, t_fixar TINYINT(1) DEFAULT 0,
  t_nox DOUBLE, t_noy DOUBLE, texto TEXT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Conjunto de Medição';
CREATE TABLE IF NOT EXISTS conjunto_medicao_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, analise_laudo TEXT, analise_requisicao TEXT, class_comercial TEXT,
  data_apontamento_laudo_almox DATETIME, data_laudo_almox DATETIME, data_requisicao_almox DATETIME,
  data_saida_almox DATETIME, desativa TINYINT(1) DEFAULT 0, dt_inicio DATETIME, dt_instalacao DATETIME,
  dt_retirada DATETIME, dt_termino DATETIME, id_conjunto_medicao INT, sg_conjunto_medicao VARCHAR(100),
  ds_conjunto_medicao TEXT, id_conjunto_medicao_old INT, sg_conjunto_medicao_old VARCHAR(100),
  ds_conjunto_medicao_old TEXT, id_fabricante_old INT, sg_fabricante_old VARCHAR(100), ds_fabricante_old TEXT,
  id_fabricante_new INT, sg_fabricante_new VARCHAR(100), ds_fabricante_new TEXT, id_laudo_almox INT,
  ds_laudo_almox TEXT, id_material_almox_old INT, ds_material_almox_old TEXT, id_material_almox_new INT,
  ds_material_almox_new TEXT, id_ordem_laudo_almox INT, id_ordem_saida_almox INT, id_os_comercial INT, id_pat INT,
  ds_pat TEXT, id_pat_det INT, id_pat_det_old INT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT,
  id_regiao_old INT, sg_regiao_old VARCHAR(100), ds_regiao_old TEXT, id_relacao_corrente_old INT,
  ds_relacao_corrente_old TEXT, id_relacao_corrente_new INT, ds_relacao_corrente_new TEXT, id_saida_almox INT,
  ds_saida_almox TEXT, id_sub_os_comercial INT, id_tipo_conjunto_medicao_old INT,
  sg_tipo_conjunto_medicao_old VARCHAR(100), ds_tipo_conjunto_medicao_old TEXT, id_tipo_conjunto_medicao_new INT,
  sg_tipo_conjunto_medicao_new VARCHAR(100), ds_tipo_conjunto_medicao_new TEXT, id_tipo_motivo_movimento INT,
  sg_tipo_motivo_movimento VARCHAR(100), ds_tipo_motivo_movimento TEXT, id_un_consumidor INT, ds_un_consumidor TEXT,
  nr_serie_old VARCHAR(100), nr_serie_new VARCHAR(100), observacao TEXT, ordem_laudo_almox INT, ordem_saida_almox INT, parecer TEXT,
  pat_det_cod_ordem_bd_vida VARCHAR(100), pat_det_cod_ordem_bd_vida_old VARCHAR(100),
  pat_det_modelo_ordem_bd_vida VARCHAR(100), pat_det_modelo_ordem_bd_vida_old VARCHAR(100),
  pat_det_sub_ordem_bd_vida VARCHAR(100), pat_det_sub_ordem_bd_vida_old VARCHAR(100), sequencia_os INT,
  sub_ordem_laudo_almox INT, sub_ordem_saida_almox INT, tipo_ordem_laudo_almox VARCHAR(100),
  tipo_ordem_saida_almox VARCHAR(100), id_situacao_conjunto_medicao INT, id_parent INT, id_tipo_eq_movimento INT,
  id_tipo_situacao_dmv INT, dt_movimento DATETIME, dt_retirado DATETIME, id_seq_fatd INT, id_os_fatd INT,
  id_sub_os_fatd INT, modelo VARCHAR(100), ordem VARCHAR(100), sub_ordem VARCHAR(100), id_laudo INT DEFAULT 0,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Movimento Conjunto Medição';
CREATE TABLE IF NOT EXISTS controle_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, `all` TINYINT(1) DEFAULT 0, class_comercial TEXT, conta VARCHAR(100),
  dt_inicio DATETIME, dt_termino DATETIME, id_material_almox INT, ds_material_almox TEXT, id_os_comercial INT,
  id_pat INT, ds_pat TEXT, id_sub_os_comercial INT, id_tipo_estorno_dmv INT, ds_tipo_estorno_dmv TEXT,
  id_un_consumidor INT, ds_un_consumidor TEXT, livro INT, observacao TEXT, sequencia_os INT, zona INT, id_dmv INT,
  tabela VARCHAR(100), id_tipo_situacao_dmv INT, dt_movimento DATETIME, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Movimento Controle';
CREATE TABLE IF NOT EXISTS distribuidora (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, gestar_outorgas VARCHAR(100),
  sari VARCHAR(100), sig_r VARCHAR(100), sigla_mod_v10 VARCHAR(100), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Distribuidoras';
CREATE TABLE IF NOT EXISTS empresa (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), uf VARCHAR(100), descricao TEXT, cep VARCHAR(100),
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Empresa';
CREATE TABLE IF NOT EXISTS empresa_terceirizada (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, sigla VARCHAR(100), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Empresa Terceirizada';
CREATE TABLE IF NOT EXISTS empresa_usuo_mutuo (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_tipo_pessoa INT,
  sg_tipo_pessoa VARCHAR(100), ds_tipo_pessoa TEXT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Empresa de Uso Mútuo';
CREATE TABLE IF NOT EXISTS eq_compensador_reativo (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, abertura_carga TINYINT(1) DEFAULT 0, id_antigo BIGINT,
  id_antigo_un_compensador_reativo VARCHAR(100), id_posicao_eq_compensador_reativo INT,
  sg_posicao_eq_compensador_reativo VARCHAR(100), ds_posicao_eq_compensador_reativo TEXT,
  id_situacao_eq_compensador_reativo INT, sg_situacao_eq_compensador_reativo VARCHAR(100),
  ds_situacao_eq_compensador_reativo TEXT, id_tipo_compensador_reativo INT, sg_tipo_compensador_reativo VARCHAR(100),
  ds_tipo_compensador_reativo TEXT, id_tipo_controle INT, sg_tipo_controle VARCHAR(100), ds_tipo_controle TEXT,
  id_tipo_eq_compensador_reativo INT, sg_tipo_eq_compensador_reativo VARCHAR(100),
  ds_tipo_eq_compensador_reativo TEXT, id_tipo_instalacao INT, sg_tipo_instalacao VARCHAR(100),
  ds_tipo_instalacao TEXT, id_un_compensador_reativo INT, ds_un_compensador_reativo TEXT,
  in_un_compensador_reativo TEXT, tempo_religamento DECIMAL(15,4), a1 DECIMAL(15,4), a2 DECIMAL(15,4),
  a3 DECIMAL(15,4), a4 DECIMAL(15,4), a5 DECIMAL(15,4), a6 DECIMAL(15,4), cm VARCHAR(100), ds_a1 TEXT, ds_a2 TEXT,
  ds_a3 TEXT, ds_a4 TEXT, ds_a5 TEXT, ds_a6 TEXT, ds_cm TEXT, ds_sc TEXT, ds_ti TEXT, ds_tuc TEXT, ds_uar TEXT,
  dt_compra DATETIME, dt_desativacao DATETIME, dt_fabricacao DATETIME, dt_imobilizacao DATETIME,
  dt_inspencao DATETIME, dt_instalacao DATETIME, dt_manutencao DATETIME, dt_movimentacao DATETIME,
  dt_retirado DATETIME, id_alimentador INT, sg_alimentador VARCHAR(100), ds_alimentador TEXT,
  id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100), ds_conjunto_eletrico TEXT, id_distribuidora INT,
  sg_distribuidora VARCHAR(100), ds_distribuidora TEXT, id_fabricante INT, sg_fabricante VARCHAR(100),
  ds_fabricante TEXT, id_material_almox INT, ds_material_almox TEXT, id_proprietario INT,
  sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT,
  id_subestacao INT, sg_subestacao VARCHAR(100), ds_subestacao TEXT, id_tipo_capacidade_elo_fusivel INT,
  sg_tipo_capacidade_elo_fusivel VARCHAR(100), ds_tipo_capacidade_elo_fusivel TEXT, id_tipo_classe_tensao INT,
  ds_tipo_classe_tensao TEXT, vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_fase_conexao INT,
  sg_tipo_fase_conexao VARCHAR(100), ds_tipo_fase_conexao TEXT, id_tipo_potencia_reativa INT,
  ds_tipo_potencia_reativa TEXT, vl_tipo_potencia_reativa DECIMAL(15,4), id_tipo_tensao INT, ds_tipo_tensao TEXT,
  vl_tipo_tensao DECIMAL(15,4), modelo VARCHAR(100), nr_serie VARCHAR(100), odi VARCHAR(100), qt_fases INT, sc VARCHAR(100),
  ti VARCHAR(100), tuc VARCHAR(100), uar VARCHAR(100), nf_serie VARCHAR(100), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro de Equipamento de Compensador Reativo';
CREATE TABLE IF NOT EXISTS eq_compensador_reativo_del (
  id INT PRIMARY KEY, id_tipo_capacidade_elo_fusivel INT, sg_tipo_capacidade_elo_fusivel VARCHAR(100),
  ds_tipo_capacidade_elo_fusivel TEXT, id_tipo_classe_tensao INT, ds_tipo_classe_tensao TEXT,
  vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_fase_conexao INT, sg_tipo_fase_conexao VARCHAR(100),
  ds_tipo_fase_conexao TEXT, id_tipo_potencia_reativa INT, ds_tipo_potencia_reativa TEXT,
  vl_tipo_potencia_reativa DECIMAL(15,4), id_tipo_tensao INT, ds_tipo_tensao TEXT, vl_tipo_tensao DECIMAL(15,4),
  qt_fases INT
) COMMENT='Cadastro de Equipamento de Compensador Reativo - Dados Elétricos';
CREATE TABLE IF NOT EXISTS eq_compensador_reativo_dlo (
  id INT PRIMARY KEY, codbnc VARCHAR(100), dt_compra DATETIME, dt_fabricacao DATETIME, dt_inspencao DATETIME,
  dt_instalacao DATETIME, dt_manutencao DATETIME, dt_movimentacao DATETIME, id_alimentador INT,
  sg_alimentador VARCHAR(100), ds_alimentador TEXT, id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100),
  ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100), ds_distribuidora TEXT,
  id_fabricante INT, sg_fabricante VARCHAR(100), ds_fabricante TEXT, id_material_almox INT, ds_material_almox TEXT,
  id_proprietario INT, sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, id_subestacao INT,
  sg_subestacao VARCHAR(100), ds_subestacao TEXT, modelo VARCHAR(100), nr_serie VARCHAR(100)
) COMMENT='Cadastro de Equipamento de Compensador Reativo - Dados de Localização';
CREATE TABLE IF NOT EXISTS eq_compensador_reativo_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, analise_laudo TEXT, analise_requisicao TEXT, class_comercial TEXT,
  data_apontamento_laudo_almox DATETIME, data_laudo_almox DATETIME, data_requisicao_almox DATETIME,
  data_saida_almox DATETIME, desativa TINYINT(1) DEFAULT 0, dt_inicio DATETIME, dt_instalacao DATETIME,
  dt_retirada DATETIME, dt_termino DATETIME, id_eq_compensador_reativo INT, ds_eq_compensador_reativo TEXT,
  id_eq_compensador_reativo_old INT, ds_eq_compensador_reativo_old TEXT, id_laudo_almox INT, ds_laudo_almox TEXT,
  id_material_almox_old INT, ds_material_almox_old TEXT, id_material_almox_new INT, ds_material_almox_new TEXT,
  id_ordem_laudo_almox INT, id_ordem_saida_almox INT, id_os_comercial INT, id_pat INT, ds_pat TEXT, id_pat_det INT,
  id_pat_det_old INT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT, id_regiao_old INT,
  sg_regiao_old VARCHAR(100), ds_regiao_old TEXT, id_saida_almox INT, ds_saida_almox TEXT, id_sub_os_comercial INT,
  id_tipo_capacidade_elo_fusivel_old INT, sg_tipo_capacidade_elo_fusivel_old VARCHAR(100),
  ds_tipo_capacidade_elo_fusivel_old TEXT, id_tipo_capacidade_elo_fusivel_new INT,
  sg_tipo_capacidade_elo_fusivel_new VARCHAR(100), ds_tipo_capacidade_elo_fusivel_new TEXT,
  id_tipo_compensador_reativo_old INT, sg_tipo_compensador_reativo_old VARCHAR(100),
  ds_tipo_compensador_reativo_old TEXT, id_tipo_compensador_reativo_new INT,
  sg_tipo_compensador_reativo_new VARCHAR(100), ds_tipo_compensador_reativo_new TEXT, id_tipo_motivo_movimento INT,
  sg_tipo_motivo_movimento VARCHAR(100), ds_tipo_motivo_movimento TEXT, id_tipo_potencia_reativa_old INT,
  ds_tipo_potencia_reativa_old TEXT, vl_tipo_potencia_reativa_old DECIMAL(15,4), id_tipo_potencia_reativa_new INT,
  ds_tipo_potencia_reativa_new TEXT, vl_tipo_potencia_reativa_new DECIMAL(15,4), id_un_compensador_reativo INT,
  ds_un_compensador_reativo TEXT, in_un_compensador_reativo TEXT, nr_serie_old VARCHAR(100), nr_serie_new VARCHAR(100),
  observacao TEXT, ordem_laudo_almox INT, ordem_saida_almox INT, parecer TEXT,
  pat_det_cod_ordem_bd_vida VARCHAR(100), pat_det_cod_ordem_bd_vida_old VARCHAR(100),
  pat_det_modelo_ordem_bd_vida VARCHAR(100), pat_det_modelo_ordem_bd_vida_old VARCHAR(100),
  pat_det_sub_ordem_bd_vida VARCHAR(100), pat_det_sub_ordem_bd_vida_old VARCHAR(100), sequencia_os INT,
  sub_ordem_laudo_almox INT, sub_ordem_saida_almox INT, tipo_ordem_laudo_almox VARCHAR(100),
  tipo_ordem_saida_almox VARCHAR(100), id_situacao_eq_compensador_reativo INT, id_parent INT,
  id_tipo_eq_movimento INT, id_tipo_situacao_dmv INT, dt_movimento DATETIME, dt_retirado DATETIME, id_seq_fatd INT,
  id_os_fatd INT, id_sub_os_fatd INT, modelo VARCHAR(100), ordem VARCHAR(100), sub_ordem VARCHAR(100),
  id_laudo INT DEFAULT 0, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Movimento Equipamento Compensador Reativo';
CREATE TABLE IF NOT EXISTS eq_compensador_reativo_pat (
  id INT PRIMARY KEY, a1 DECIMAL(15,4), a2 DECIMAL(15,4), a3 DECIMAL(15,4), a4 DECIMAL(15,4), a5 DECIMAL(15,4),
  a6 DECIMAL(15,4), cm VARCHAR(100), ds_a1 TEXT, ds_a2 TEXT, ds_a3 TEXT, ds_a4 TEXT, ds_a5 TEXT, ds_a6 TEXT,
  ds_cm TEXT, ds_sc TEXT, ds_ti TEXT, ds_tuc TEXT, ds_uar TEXT, dt_desativacao DATETIME, dt_imobilizacao DATETIME,
  odi VARCHAR(100), sc VARCHAR(100), ti VARCHAR(100), tuc VARCHAR(100), uar VARCHAR(100)
) COMMENT='Cadastro de Equipamento de Compensador Reativo - Dados Patrimoniais';
CREATE TABLE IF NOT EXISTS eq_medidor (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, ctrl_upd DECIMAL(15,4), id_antigo VARCHAR(100),
  id_fabricante INT, sg_fabricante VARCHAR(100), ds_fabricante TEXT, id_grandeza_medida_eq_medidor INT,
  sg_grandeza_medida_eq_medidor VARCHAR(100), ds_grandeza_medida_eq_medidor TEXT, id_material_almox INT,
  ds_material_almox TEXT, id_medicao INT, id_modulo_corte_eq_medidor INT, sg_modulo_corte_eq_medidor VARCHAR(100),
  ds_modulo_corte_eq_medidor TEXT, id_modulo_display_eq_medidor INT, sg_modulo_display_eq_medidor VARCHAR(100),
  ds_modulo_display_eq_medidor TEXT, id_proprietario INT, sg_proprietario VARCHAR(100), ds_proprietario TEXT,
  id_situacao_eq_medidor INT, sg_situacao_eq_medidor VARCHAR(100), ds_situacao_eq_medidor TEXT,
  id_tipo_comunicacao_eq_medidor INT, sg_tipo_comunicacao_eq_medidor VARCHAR(100),
  ds_tipo_comunicacao_eq_medidor TEXT, id_tipo_corrente_maxima INT, ds_tipo_corrente_maxima TEXT,
  vl_tipo_corrente_maxima DECIMAL(15,4), id_tipo_corrente_nominal INT, ds_tipo_corrente_nominal TEXT,
  vl_tipo_corrente_nominal DECIMAL(15,4), id_tipo_eq_medidor INT, sg_tipo_eq_medidor VARCHAR(100),
  ds_tipo_eq_medidor TEXT, id_tipo_fase_conexao INT, sg_tipo_fase_conexao VARCHAR(100), ds_tipo_fase_conexao TEXT,
  id_tipo_fases_polos INT, sg_tipo_fases_polos VARCHAR(100), ds_tipo_fases_polos TEXT, id_tipo_instalacao INT,
  sg_tipo_instalacao VARCHAR(100), ds_tipo_instalacao TEXT, id_tipo_tensao INT, ds_tipo_tensao TEXT,
  vl_tipo_tensao DECIMAL(15,4), id_tipo_unidade INT, sg_tipo_unidade VARCHAR(100), ds_tipo_unidade TEXT,
  novo_medicao TINYINT(1) DEFAULT 0, a1 DECIMAL(15,4), a2 DECIMAL(15,4), a3 DECIMAL(15,4), a4 DECIMAL(15,4),
  a5 DECIMAL(15,4), a6 DECIMAL(15,4), cm VARCHAR(100), constante DECIMAL(15,4), constante_kvar_fp DECIMAL(15,4),
  constante_kvar_p DECIMAL(15,4), constante_kvarh_fp DECIMAL(15,4), constante_kvarh_p DECIMAL(15,4),
  constante_kw_fp DECIMAL(15,4), constante_kw_p DECIMAL(15,4), constante_kwh_fp DECIMAL(15,4),
  constante_kwh_i DECIMAL(15,4), constante_kwh_p DECIMAL(15,4), digital TINYINT(1) DEFAULT 0, ds_a1 TEXT, ds_a2 TEXT,
  ds_a3 TEXT, ds_a4 TEXT, ds_a5 TEXT, ds_a6 TEXT, ds_cm TEXT, ds_sc TEXT, ds_ti TEXT, ds_tuc TEXT, ds_uar TEXT,
  dt_afericao DATETIME, dt_compra DATETIME, dt_desativacao DATETIME, dt_fabricacao DATETIME,
  dt_imobilizacao DATETIME, dt_inspencao DATETIME, dt_instalacao DATETIME, dt_movimentacao DATETIME,
  dt_retirado DATETIME, id_alimentador INT, sg_alimentador VARCHAR(100), ds_alimentador TEXT,
  id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100), ds_conjunto_eletrico TEXT, id_distribuidora INT,
  sg_distribuidora VARCHAR(100), ds_distribuidora TEXT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT,
  id_subestacao INT, sg_subestacao VARCHAR(100), ds_subestacao TEXT, modelo VARCHAR(100),
  novo_medicao_del TINYINT(1) DEFAULT 0, novo_medicao_dlo TINYINT(1) DEFAULT 0, nr_digitos INT, nr_serie VARCHAR(100),
  odi VARCHAR(100), sc VARCHAR(100), ti VARCHAR(100), tuc VARCHAR(100), uar VARCHAR(100),
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro de Equipamento Medidor';
CREATE TABLE IF NOT EXISTS eq_medidor_del (
  id INT PRIMARY KEY, constante DECIMAL(15,4), constante_kvar_fp DECIMAL(15,4), constante_kvar_p DECIMAL(15,4),
  constante_kvarh_fp DECIMAL(15,4), constante_kvarh_p DECIMAL(15,4), constante_kw_fp DECIMAL(15,4),
  constante_kw_p DECIMAL(15,4), constante_kwh_fp DECIMAL(15,4), constante_kwh_i DECIMAL(15,4),
  constante_kwh_p DECIMAL(15,4), ctrl_upd_del VARCHAR(100), id_tipo_corrente_maxima INT,
  id_tipo_corrente_nominal INT, ds_tipo_corrente_nominal TEXT, id_tipo_fase_conexao INT, id_tipo_fases_polos INT,
  sg_tipo_fases_polos VARCHAR(100), id_tipo_tensao INT, ds_tipo_tensao TEXT, novo_medicao_del TINYINT(1) DEFAULT 0
) COMMENT='Cadastro de Equipamento Medidor - Dados Elétricos';
CREATE TABLE IF NOT EXISTS eq_medidor_dlo (
  id INT PRIMARY KEY, ctrl_upd_dlo VARCHAR(100), digital TINYINT(1) DEFAULT 0, dt_afericao DATETIME,
  dt_compra DATETIME, dt_fabricacao DATETIME, dt_inspencao DATETIME, dt_instalacao DATETIME,
  dt_movimentacao DATETIME, dt_retirado DATETIME, id_alimentador INT, id_conjunto_eletrico INT, id_distribuidora INT,
  id_fabricante INT, id_material_almox INT, id_proprietario INT, id_regiao INT, id_subestacao INT,
  modelo VARCHAR(100), novo_medicao_dlo TINYINT(1) DEFAULT 0, nr_digitos INT, nr_serie VARCHAR(100)
) COMMENT='Cadastro de Equipamento Medidor - Dados de Localização';
CREATE TABLE IF NOT EXISTS eq_medidor_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, dt_movimento DATETIME, id_eq_medidor INT, sg_eq_medidor VARCHAR(100),
  ds_eq_medidor TEXT, id_tipo_situacao_dmv INT, id_un_consumidor INT, ds_un_consumidor TEXT, zlc VARCHAR(100),
  analise_laudo TEXT, analise_requisicao TEXT, class_comercial TEXT, data_apontamento_laudo_almox DATETIME,
  data_laudo_almox DATETIME, data_requisicao_almox DATETIME, data_saida_almox DATETIME,
  desativa TINYINT(1) DEFAULT 0, dt_inicio DATETIME, dt_instalacao DATETIME, dt_retirada DATETIME,
  dt_termino DATETIME, id_eq_medidor_old INT, sg_eq_medidor_old VARCHAR(100), ds_eq_medidor_old TEXT,
  id_grandeza_medida_eq_medidor_old INT, sg_grandeza_medida_eq_medidor_old VARCHAR(100),
  ds_grandeza_medida_eq_medidor_old TEXT, id_grandeza_medida_eq_medidor_new INT,
  sg_grandeza_medida_eq_medidor_new VARCHAR(100), ds_grandeza_medida_eq_medidor_new TEXT, id_laudo_almox INT,
  ds_laudo_almox TEXT, id_material_almox_old INT, ds_material_almox_old TEXT, id_material_almox_new INT,
  ds_material_almox_new TEXT, id_ordem_laudo_almox INT, id_ordem_saida_almox INT, id_os_comercial INT, id_pat INT,
  ds_pat TEXT, id_pat_det INT, id_pat_det_old INT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT,
  id_regiao_old INT, sg_regiao_old VARCHAR(100), ds_regiao_old TEXT, id_saida_almox INT, ds_saida_almox TEXT,
  id_sub_os_comercial INT, id_tipo_eq_medidor_old INT, sg_tipo_eq_medidor_old VARCHAR(100),
  ds_tipo_eq_medidor_old TEXT, id_tipo_eq_medidor_new INT, sg_tipo_eq_medidor_new VARCHAR(100),
  ds_tipo_eq_medidor_new TEXT, id_tipo_fases_polos_old INT, sg_tipo_fases_polos_old VARCHAR(100),
  ds_tipo_fases_polos_old TEXT, id_tipo_fases_polos_new INT, sg_tipo_fases_polos_new VARCHAR(100),
  ds_tipo_fases_polos_new TEXT, id_tipo_motivo_movimento INT, sg_tipo_motivo_movimento VARCHAR(100),
  ds_tipo_motivo_movimento TEXT, id_tipo_padrao_medicao INT, sg_tipo_padrao_medicao VARCHAR(100),
  ds_tipo_padrao_medicao TEXT, observacao TEXT, ordem_laudo_almox INT, ordem_saida_almox INT, parecer TEXT,
  pat_det_cod_ordem_bd_vida VARCHAR(100), pat_det_cod_ordem_bd_vida_old VARCHAR(100),
  pat_det_modelo_ordem_bd_vida VARCHAR(100), pat_det_modelo_ordem_bd_vida_old VARCHAR(100),
  pat_det_sub_ordem_bd_vida VARCHAR(100), pat_det_sub_ordem_bd_vida_old VARCHAR(100), sequencia_os INT,
  sub_ordem_laudo_almox INT, sub_ordem_saida_almox INT, tipo_ordem_laudo_almox VARCHAR(100),
  tipo_ordem_saida_almox VARCHAR(100), id_situacao_eq_medidor INT, id_parent INT, id_tipo_eq_movimento INT,
  dt_retirado DATETIME, id_seq_fatd INT, id_os_fatd INT, id_sub_os_fatd INT, modelo VARCHAR(100), ordem VARCHAR(100),
  sub_ordem VARCHAR(100), zona INT, livro INT, conta VARCHAR(100), id_segmento_condutor INT, qt_fases INT,
  qt_fios INT, qtd_uc INT, vl_comprimento DECIMAL(15,4), vl_total_comprimento DECIMAL(15,4),
  vl_total_kg_fase DECIMAL(15,4), vl_total_kg_neutro DECIMAL(15,4), id_material_almox INT,
  id_material_almox_fase INT, id_material_almox_neutro INT, id_prj INT, id_laudo INT DEFAULT 0,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Movimento do Equipamento Medidor';
CREATE TABLE IF NOT EXISTS eq_medidor_pat (
  id INT PRIMARY KEY, a1 DECIMAL(15,4), a2 DECIMAL(15,4), a3 DECIMAL(15,4), a4 DECIMAL(15,4), a5 DECIMAL(15,4),
  a6 DECIMAL(15,4), cm VARCHAR(100), ds_a1 TEXT, ds_a2 TEXT, ds_a3 TEXT, ds_a4 TEXT, ds_a5 TEXT, ds_a6 TEXT,
  ds_cm TEXT, ds_sc TEXT, ds_ti TEXT, ds_tuc TEXT, ds_uar TEXT, dt_desativacao DATETIME, dt_imobilizacao DATETIME,
  odi VARCHAR(100), sc VARCHAR(100), ti VARCHAR(100), tuc VARCHAR(100), uar VARCHAR(100)
) COMMENT='Cadastro de Equipamento Medidor - Dados Patrimoniais';
CREATE TABLE IF NOT EXISTS eq_regulador (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, id_antigo BIGINT, id_antigo_un_regulador VARCHAR(100),
  id_posicao_eq_regulador INT, sg_posicao_eq_regulador VARCHAR(100), ds_posicao_eq_regulador TEXT,
  id_situacao_eq_regulador INT, sg_situacao_eq_regulador VARCHAR(100), ds_situacao_eq_regulador TEXT,
  id_tipo_eq_regulador INT, sg_tipo_eq_regulador VARCHAR(100), ds_tipo_eq_regulador TEXT, id_tipo_instalacao INT,
  sg_tipo_instalacao VARCHAR(100), ds_tipo_instalacao TEXT, id_un_regulador INT, ds_un_regulador TEXT,
  in_un_regulador TEXT, a1 DECIMAL(15,4), a2 DECIMAL(15,4), a3 DECIMAL(15,4), a4 DECIMAL(15,4), a5 DECIMAL(15,4),
  a6 DECIMAL(15,4), cm VARCHAR(100), ds_a1 TEXT, ds_a2 TEXT, ds_a3 TEXT, ds_a4 TEXT, ds_a5 TEXT, ds_a6 TEXT,
  ds_cm TEXT, ds_sc TEXT, ds_ti TEXT, ds_tuc TEXT, ds_uar TEXT, dt_compra DATETIME, dt_desativacao DATETIME,
  dt_fabricacao DATETIME, dt_imobilizacao DATETIME, dt_inspencao DATETIME, dt_instalacao DATETIME,
  dt_manutencao DATETIME, dt_movimentacao DATETIME, dt_retirado DATETIME, id_alimentador INT,
  sg_alimentador VARCHAR(100), ds_alimentador TEXT, id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100),
  ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100), ds_distribuidora TEXT,
  id_fabricante INT, sg_fabricante VARCHAR(100), ds_fabricante TEXT, id_material_almox INT, ds_material_almox TEXT,
  id_proprietario INT, sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100),
  ds_regiao TEXT, id_relacao_corrente INT, ds_relacao_corrente TEXT, id_relacao_potencia INT,
  ds_relacao_potencia TEXT, id_subestacao INT, sg_subestacao VARCHAR(100), ds_subestacao TEXT,
  id_tipo_classe_tensao INT, ds_tipo_classe_tensao TEXT, vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_corrente INT,
  ds_tipo_corrente TEXT, vl_tipo_corrente DECIMAL(15,4), id_tipo_fase_conexao_primaria INT,
  sg_tipo_fase_conexao_primaria VARCHAR(100), ds_tipo_fase_conexao_primaria TEXT,
  id_tipo_fase_conexao_secundaria INT, sg_tipo_fase_conexao_secundaria VARCHAR(100),
  ds_tipo_fase_conexao_secundaria TEXT, id_tipo_fases_polos INT, sg_tipo_fases_polos VARCHAR(100),
  ds_tipo_fases_polos TEXT, id_tipo_potencia_aparente INT, ds_tipo_potencia_aparente TEXT,
  vl_tipo_potencia_aparente DECIMAL(15,4), modelo VARCHAR(100), nr_serie VARCHAR(100), odi VARCHAR(100),
  pw_cobre DECIMAL(15,4), pw_ferro DECIMAL(15,4), qt_fases INT, sc VARCHAR(100), ti VARCHAR(100), tuc VARCHAR(100),
  uar VARCHAR(100), vl_r DECIMAL(15,4), vl_tr DECIMAL(15,4), vl_xhl DECIMAL(15,4), nf_serie VARCHAR(100),
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro de Equipamento Regulador';
CREATE TABLE IF NOT EXISTS eq_regulador_del (
  id INT PRIMARY KEY, id_relacao_corrente INT, ds_relacao_corrente TEXT, id_relacao_potencia INT,
  ds_relacao_potencia TEXT, id_tipo_classe_tensao INT, ds_tipo_classe_tensao TEXT,
  vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_corrente INT, ds_tipo_corrente TEXT, vl_tipo_corrente DECIMAL(15,4),
  id_tipo_fase_conexao_primaria INT, sg_tipo_fase_conexao_primaria VARCHAR(100), ds_tipo_fase_conexao_primaria TEXT,
  id_tipo_fase_conexao_secundaria INT, sg_tipo_fase_conexao_secundaria VARCHAR(100),
  ds_tipo_fase_conexao_secundaria TEXT, id_tipo_fases_polos INT, sg_tipo_fases_polos VARCHAR(100),
  ds_tipo_fases_polos TEXT, id_tipo_potencia_aparente INT, ds_tipo_potencia_aparente TEXT,
  vl_tipo_potencia_aparente DECIMAL(15,4), pw_cobre DECIMAL(15,4), pw_ferro DECIMAL(15,4), qt_fases INT,
  vl_r DECIMAL(15,4), vl_xhl DECIMAL(15,4)
) COMMENT='Cadastro de Equipamento Regulador - Dados Elétricos';
CREATE TABLE IF NOT EXISTS eq_regulador_dlo (
  id INT PRIMARY KEY, codbnc VARCHAR(100), dt_compra DATETIME, dt_fabricacao DATETIME, dt_inspencao DATETIME,
  dt_instalacao DATETIME, dt_manutencao DATETIME, dt_movimentacao DATETIME, id_alimentador INT,
  sg_alimentador VARCHAR(100), ds_alimentador TEXT, id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100),
  ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100), ds_distribuidora TEXT,
  id_fabricante INT, sg_fabricante VARCHAR(100), ds_fabricante TEXT, id_material_almox INT, ds_material_almox TEXT,
  id_proprietario INT, sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, id_subestacao INT,
  sg_subestacao VARCHAR(100), ds_subestacao TEXT, modelo VARCHAR(100), nr_serie VARCHAR(100)
) COMMENT='Cadastro de Equipamento Regulador - Dados de Localização';
CREATE TABLE IF NOT EXISTS eq_regulador_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, analise_laudo TEXT, analise_requisicao TEXT, class_comercial TEXT,
  data_apontamento_laudo_almox DATETIME, data_laudo_almox DATETIME, data_requisicao_almox DATETIME,
  data_saida_almox DATETIME, desativa TINYINT(1) DEFAULT 0, dt_inicio DATETIME, dt_instalacao DATETIME,
  dt_retirada DATETIME, dt_termino DATETIME, id_eq_regulador INT, ds_eq_regulador TEXT, id_eq_regulador_old INT,
  ds_eq_regulador_old TEXT, id_laudo_almox INT, ds_laudo_almox TEXT, id_material_almox_old INT,
  ds_material_almox_old TEXT, id_material_almox_new INT, ds_material_almox_new TEXT, id_ordem_laudo_almox INT,
  id_ordem_saida_almox INT, id_os_comercial INT, id_pat INT, ds_pat TEXT, id_pat_det INT, id_pat_det_old INT,
  id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT, id_regiao_old INT, sg_regiao_old VARCHAR(100),
  ds_regiao_old TEXT, id_saida_almox INT, ds_saida_almox TEXT, id_sub_os_comercial INT, id_tipo_corrrente_old INT,
  ds_tipo_corrrente_old TEXT, vl_tipo_corrrente_old DECIMAL(15,4), id_tipo_corrrente_new INT,
  ds_tipo_corrrente_new TEXT, vl_tipo_corrrente_new DECIMAL(15,4), id_tipo_eq_regulador_old INT,
  sg_tipo_eq_regulador_old VARCHAR(100), ds_tipo_eq_regulador_old TEXT, id_tipo_eq_regulador_new INT,
  sg_tipo_eq_regulador_new VARCHAR(100), ds_tipo_eq_regulador_new TEXT, id_tipo_motivo_movimento INT,
  sg_tipo_motivo_movimento VARCHAR(100), ds_tipo_motivo_movimento TEXT, id_tipo_potencia_aparente_old INT,
  ds_tipo_potencia_aparente_old TEXT, vl_tipo_potencia_aparente_old DECIMAL(15,4), id_tipo_potencia_aparente_new INT,
  ds_tipo_potencia_aparente_new TEXT, vl_tipo_potencia_aparente_new DECIMAL(15,4), id_un_regulador INT,
  ds_un_regulador TEXT, in_un_regulador TEXT, nr_serie_old VARCHAR(100), nr_serie_new VARCHAR(100), observacao TEXT,
  ordem_laudo_almox INT, ordem_saida_almox INT, parecer TEXT, pat_det_cod_ordem_bd_vida VARCHAR(100),
  pat_det_cod_ordem_bd_vida_old VARCHAR(100), pat_det_modelo_ordem_bd_vida VARCHAR(100),
  pat_det_modelo_ordem_bd_vida_old VARCHAR(100), pat_det_sub_ordem_bd_vida VARCHAR(100),
  pat_det_sub_ordem_bd_vida_old VARCHAR(100), sequencia_os INT, sub_ordem_laudo_almox INT, sub_ordem_saida_almox INT,
  tipo_ordem_laudo_almox VARCHAR(100), tipo_ordem_saida_almox VARCHAR(100), id_situacao_eq_regulador INT,
  id_parent INT, id_tipo_eq_movimento INT, id_tipo_situacao_dmv INT, dt_movimento DATETIME, dt_retirado DATETIME,
  id_seq_fatd INT, id_os_fatd INT, id_sub_os_fatd INT, modelo VARCHAR(100), ordem VARCHAR(100),
  sub_ordem VARCHAR(100), id_laudo INT DEFAULT 0, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Movimento Equipamento Regulador';
CREATE TABLE IF NOT EXISTS eq_regulador_pat (
  id INT PRIMARY KEY, a1 DECIMAL(15,4), a2 DECIMAL(15,4), a3 DECIMAL(15,4), a4 DECIMAL(15,4), a5 DECIMAL(15,4),
  a6 DECIMAL(15,4), cm VARCHAR(100), ds_a1 TEXT, ds_a2 TEXT, ds_a3 TEXT, ds_a4 TEXT, ds_a5 TEXT, ds_a6 TEXT,
  ds_cm TEXT, ds_sc TEXT, ds_ti TEXT, ds_tuc TEXT, ds_uar TEXT, dt_desativacao DATETIME, dt_imobilizacao DATETIME,
  odi VARCHAR(100), sc VARCHAR(100), ti VARCHAR(100), tuc VARCHAR(100), uar VARCHAR(100)
) COMMENT='Cadastro de Equipamento Regulador - Dados Patrimoniais';
CREATE TABLE IF NOT EXISTS eq_seccionador (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, abertura_carga TINYINT(1) DEFAULT 0, id_antigo BIGINT,
  id_antigo_un_compensador_reativo VARCHAR(100), id_antigo_un_regulador BIGINT,
  id_antigo_un_seccionador VARCHAR(100), id_antigo_un_transformador BIGINT, id_posicao INT, sg_posicao VARCHAR(100),
  ds_posicao TEXT, id_posicao_eq_seccionador INT, sg_posicao_eq_seccionador VARCHAR(100),
  ds_posicao_eq_seccionador TEXT, id_relacao_corrente INT, ds_relacao_corrente TEXT, id_situacao INT,
  sg_situacao VARCHAR(100), ds_situacao TEXT, id_situacao_eq_seccionador INT,
  sg_situacao_eq_seccionador VARCHAR(100), ds_situacao_eq_seccionador TEXT, id_tipo_eq_seccionador INT,
  sg_tipo_eq_seccionador VARCHAR(100), ds_tipo_eq_seccionador TEXT, id_tipo_instalacao INT,
  sg_tipo_instalacao VARCHAR(100), ds_tipo_instalacao TEXT, id_tipo_local_eq_seccionador INT,
  sg_tipo_local_eq_seccionador VARCHAR(100), ds_tipo_local_eq_seccionador TEXT, id_tipo_seccionador INT,
  sg_tipo_seccionador VARCHAR(100), ds_tipo_seccionador TEXT, id_un_compensador_reativo INT,
  ds_un_compensador_reativo TEXT, in_un_compensador_reativo TEXT, id_un_regulador INT, ds_un_regulador TEXT,
  in_un_regulador TEXT, id_un_seccionador INT, ds_un_seccionador TEXT, in_un_seccionador TEXT,
  id_un_transformador INT, ds_un_transformador TEXT, in_un_transformador TEXT, tempo_religamento DECIMAL(15,4),
  a1 DECIMAL(15,4), a2 DECIMAL(15,4), a3 DECIMAL(15,4), a4 DECIMAL(15,4), a5 DECIMAL(15,4), a6 DECIMAL(15,4),
  cm VARCHAR(100), ds_a1 TEXT, ds_a2 TEXT, ds_a3 TEXT, ds_a4 TEXT, ds_a5 TEXT, ds_a6 TEXT, ds_cm TEXT, ds_sc TEXT,
  ds_ti TEXT, ds_tuc TEXT, ds_uar TEXT, dt_compra DATETIME, dt_desativacao DATETIME, dt_fabricacao DATETIME,
  dt_imobilizacao DATETIME, dt_inspencao DATETIME, dt_instalacao DATETIME, dt_manutencao DATETIME,
  dt_movimentacao DATETIME, dt_retirado DATETIME, id_alimentador INT, sg_alimentador VARCHAR(100),
  ds_alimentador TEXT, id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100), ds_conjunto_eletrico TEXT,
  id_distribuidora INT, sg_distribuidora VARCHAR(100), ds_distribuidora TEXT, id_fabricante INT,
  sg_fabricante VARCHAR(100), ds_fabricante TEXT, id_interrupcao_assimetrica INT, ds_interrupcao_assimetrica TEXT,
  vl_interrupcao_assimetrica DECIMAL(15,4), id_material_almox INT, ds_material_almox TEXT, id_proprietario INT,
  sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT,
  id_subestacao INT, sg_subestacao VARCHAR(100), ds_subestacao TEXT, id_tipo_capacidade_elo_fusivel INT,
  sg_tipo_capacidade_elo_fusivel VARCHAR(100), ds_tipo_capacidade_elo_fusivel TEXT,
  id_tipo_capacidade_interrupcao INT, ds_tipo_capacidade_interrupcao TEXT,
  vl_tipo_capacidade_interrupcao DECIMAL(15,4), id_tipo_classe_tensao INT, ds_tipo_classe_tensao TEXT,
  vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_controle INT, sg_tipo_controle VARCHAR(100), ds_tipo_controle TEXT,
  id_tipo_corrente INT, ds_tipo_corrente TEXT, vl_tipo_corrente DECIMAL(15,4), id_tipo_fase_conexao INT,
  sg_tipo_fase_conexao VARCHAR(100), ds_tipo_fase_conexao TEXT, id_tipo_fases_polos INT,
  sg_tipo_fases_polos VARCHAR(100), ds_tipo_fases_polos TEXT, id_tipo_meio_isolante INT,
  sg_tipo_meio_isolante VARCHAR(100), ds_tipo_meio_isolante TEXT, modelo VARCHAR(100), nr_serie VARCHAR(100),
  odi VARCHAR(100), qt_fases INT, sc VARCHAR(100), ti VARCHAR(100), tuc VARCHAR(100), uar VARCHAR(100),
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro de Equipamento Seccionador';
CREATE TABLE IF NOT EXISTS eq_seccionador_del (
  id INT PRIMARY KEY, id_capacidade_elo_fusivel INT, sg_capacidade_elo_fusivel VARCHAR(100),
  ds_capacidade_elo_fusivel TEXT, id_classe_tensao INT, ds_classe_tensao TEXT, vl_classe_tensao DECIMAL(15,4),
  id_interrupcao_assimetrica INT, ds_interrupcao_assimetrica TEXT, vl_interrupcao_assimetrica DECIMAL(15,4),
  id_meio_isolante INT, sg_meio_isolante VARCHAR(100), ds_meio_isolante TEXT, id_tipo_capacidade_elo_fusivel INT,
  sg_tipo_capacidade_elo_fusivel VARCHAR(100), ds_tipo_capacidade_elo_fusivel TEXT,
  id_tipo_capacidade_interrupcao INT, ds_tipo_capacidade_interrupcao TEXT,
  vl_tipo_capacidade_interrupcao DECIMAL(15,4), id_tipo_classe_tensao INT, ds_tipo_classe_tensao TEXT,
  vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_controle INT, sg_tipo_controle VARCHAR(100), ds_tipo_controle TEXT,
  id_tipo_corrente INT, ds_tipo_corrente TEXT, vl_tipo_corrente DECIMAL(15,4), id_tipo_fase_conexao INT,
  sg_tipo_fase_conexao VARCHAR(100), ds_tipo_fase_conexao TEXT, id_tipo_fases_polos INT,
  sg_tipo_fases_polos VARCHAR(100), ds_tipo_fases_polos TEXT, id_tipo_meio_isolante INT,
  sg_tipo_meio_isolante VARCHAR(100), ds_tipo_meio_isolante TEXT, qt_fases INT
) COMMENT='Cadastro de Equipamento Seccionador - Dados Elétricos';
CREATE TABLE IF NOT EXISTS eq_seccionador_dlo (
  id INT PRIMARY KEY, codbnc DECIMAL(15,4), dt_compra DATETIME, dt_fabricacao DATETIME, dt_inspencao DATETIME,
  dt_instalacao DATETIME, dt_manutencao DATETIME, dt_movimentacao DATETIME, id_alimentador INT,
  sg_alimentador VARCHAR(100), ds_alimentador TEXT, id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100),
  ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100), ds_distribuidora TEXT,
  id_fabricante INT, sg_fabricante VARCHAR(100), ds_fabricante TEXT, id_material_almox INT, ds_material_almox TEXT,
  id_proprietario INT, sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, id_subestacao INT,
  sg_subestacao VARCHAR(100), ds_subestacao TEXT, modelo VARCHAR(100), nr_serie VARCHAR(100), numero_serie VARCHAR(100)
) COMMENT='Cadastro de Equipamento Seccionador - Dados de Localização';
CREATE TABLE IF NOT EXISTS eq_seccionador_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, analise_laudo TEXT, analise_requisicao TEXT, class_comercial TEXT,
  data_apontamento_laudo_almox DATETIME, data_laudo_almox DATETIME, data_requisicao_almox DATETIME,
  data_saida_almox DATETIME, desativa TINYINT(1) DEFAULT 0, dt_inicio DATETIME, dt_instalacao DATETIME,
  dt_instalacao_old DATETIME, dt_instalacao_new DATETIME, dt_retirada DATETIME, dt_retirado_old DATETIME,
  dt_retirado_new DATETIME, dt_termino DATETIME, id_eq_seccionador_old INT, ds_eq_seccionador_old TEXT,
  id_eq_seccionador_new INT, ds_eq_seccionador_new TEXT, id_laudo_almox INT, ds_laudo_almox TEXT,
  id_material_almox_old INT, ds_material_almox_old TEXT, id_material_almox_new INT, ds_material_almox_new TEXT,
  id_ordem_laudo_almox INT, id_ordem_saida_almox INT, id_os_comercial INT, id_pat INT, ds_pat TEXT,
  id_pat_det_old INT, id_pat_det_new INT, id_posicao_eq_seccionador_old INT,
  sg_posicao_eq_seccionador_old VARCHAR(100), ds_posicao_eq_seccionador_old TEXT, id_posicao_eq_seccionador_new INT,
  sg_posicao_eq_seccionador_new VARCHAR(100), ds_posicao_eq_seccionador_new TEXT, id_proprietario_old INT,
  sg_proprietario_old VARCHAR(100), ds_proprietario_old TEXT, id_proprietario_new INT,
  sg_proprietario_new VARCHAR(100), ds_proprietario_new TEXT, id_regiao_old INT, sg_regiao_old VARCHAR(100),
  ds_regiao_old TEXT, id_regiao_new INT, sg_regiao_new VARCHAR(100), ds_regiao_new TEXT, id_saida_almox INT,
  ds_saida_almox TEXT, id_situacao_eq_seccionador_old INT, sg_situacao_eq_seccionador_old VARCHAR(100),
  ds_situacao_eq_seccionador_old TEXT, id_situacao_eq_seccionador_new INT,
  sg_situacao_eq_seccionador_new VARCHAR(100), ds_situacao_eq_seccionador_new TEXT, id_sub_os_comercial INT,
  id_tipo_capacidade_elo_fusivel_old INT, sg_tipo_capacidade_elo_fusivel_old VARCHAR(100),
  ds_tipo_capacidade_elo_fusivel_old TEXT, id_tipo_capacidade_elo_fusivel_new INT,
  sg_tipo_capacidade_elo_fusivel_new VARCHAR(100), ds_tipo_capacidade_elo_fusivel_new TEXT, id_tipo_corrente_old INT,
  ds_tipo_corrente_old TEXT, vl_tipo_corrente_old DECIMAL(15,4), id_tipo_corrente_new INT, ds_tipo_corrente_new TEXT,
  vl_tipo_corrente_new DECIMAL(15,4), id_tipo_eq_seccionador_old INT, sg_tipo_eq_seccionador_old VARCHAR(100),
  ds_tipo_eq_seccionador_old TEXT, id_tipo_eq_seccionador_new INT, sg_tipo_eq_seccionador_new VARCHAR(100),
  ds_tipo_eq_seccionador_new TEXT, id_tipo_motivo_movimento INT, sg_tipo_motivo_movimento VARCHAR(100),
  ds_tipo_motivo_movimento TEXT, id_tipo_pnt_causas INT, sg_tipo_pnt_causas VARCHAR(100), ds_tipo_pnt_causas TEXT,
  id_tipo_pnt_mov_clas INT, sg_tipo_pnt_mov_clas VARCHAR(100), ds_tipo_pnt_mov_clas TEXT, id_tipo_pnt_movimento INT,
  sg_tipo_pnt_movimento VARCHAR(100), ds_tipo_pnt_movimento TEXT, id_un_compensador_reativo INT,
  ds_un_compensador_reativo TEXT, in_un_compensador_reativo TEXT, id_un_regulador INT, ds_un_regulador TEXT,
  in_un_regulador TEXT, id_un_seccionador INT, ds_un_seccionador TEXT, in_un_seccionador TEXT,
  id_un_transformador INT, ds_un_transformador TEXT, in_un_transformador TEXT, nr_serie_old VARCHAR(100), nr_serie_new VARCHAR(100),
  observacao TEXT, ordem_laudo_almox INT, ordem_saida_almox INT, parecer TEXT,
  pat_det_cod_ordem_bd_vida_old VARCHAR(100), pat_det_cod_ordem_bd_vida_new VARCHAR(100),
  pat_det_modelo_ordem_bd_vida_old VARCHAR(100), pat_det_modelo_ordem_bd_vida_new VARCHAR(100),
  pat_det_sub_ordem_bd_vida_old VARCHAR(100), pat_det_sub_ordem_bd_vida_new VARCHAR(100), sequencia_os INT,
  status_os_comercial VARCHAR(100), status_sub_os_comercial VARCHAR(100), sub_ordem_laudo_almox INT,
  sub_ordem_saida_almox INT, tipo_ordem_laudo_almox VARCHAR(100), tipo_ordem_saida_almox VARCHAR(100),
  id_eq_seccionador INT, id_situacao_eq_seccionador INT, id_parent INT, id_tipo_eq_movimento INT,
  id_tipo_situacao_dmv INT, dt_movimento DATETIME, dt_retirado DATETIME, id_regiao INT, id_seq_fatd INT,
  id_os_fatd INT, id_sub_os_fatd INT, id_pat_det INT, modelo VARCHAR(100), ordem VARCHAR(100),
  sub_ordem VARCHAR(100), pat_det_modelo_ordem_bd_vida VARCHAR(100), pat_det_cod_ordem_bd_vida VARCHAR(100),
  pat_det_sub_ordem_bd_vida VARCHAR(100), id_laudo INT DEFAULT 0, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Movimento Equipamento Seccionador';
CREATE TABLE IF NOT EXISTS eq_seccionador_pat (
  id INT PRIMARY KEY, a1 DECIMAL(15,4), a2 DECIMAL(15,4), a3 DECIMAL(15,4), a4 DECIMAL(15,4), a5 DECIMAL(15,4),
  a6 DECIMAL(15,4), cm VARCHAR(100), ds_a1 TEXT, ds_a2 TEXT, ds_a3 TEXT, ds_a4 TEXT, ds_a5 TEXT, ds_a6 TEXT,
  ds_cm TEXT, ds_sc TEXT, ds_ti TEXT, ds_tuc TEXT, ds_uar TEXT, dt_desativacao DATETIME, dt_imobilizacao DATETIME,
  odi VARCHAR(100), sc VARCHAR(100), ti VARCHAR(100), tuc VARCHAR(100), uar VARCHAR(100)
) COMMENT='Cadastro de Equipamento Seccionador - Dados Patrimoniais';
CREATE TABLE IF NOT EXISTS eq_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, id_antigo BIGINT, id_antigo_un_transformador VARCHAR(100),
  id_classe_tensao INT, ds_classe_tensao TEXT, vl_classe_tensao DECIMAL(15,4), id_posicao INT,
  sg_posicao VARCHAR(100), ds_posicao TEXT, id_posicao_eq_transformador INT,
  sg_posicao_eq_transformador VARCHAR(100), ds_posicao_eq_transformador TEXT, id_situacao INT,
  sg_situacao VARCHAR(100), ds_situacao TEXT, id_situacao_eq_transformador INT,
  sg_situacao_eq_transformador VARCHAR(100), ds_situacao_eq_transformador TEXT, id_tipo_eq_transformador INT,
  sg_tipo_eq_transformador VARCHAR(100), ds_tipo_eq_transformador TEXT, id_tipo_instalacao INT,
  sg_tipo_instalacao VARCHAR(100), ds_tipo_instalacao TEXT, id_tipo_instalacao_eq_transformador INT,
  sg_tipo_instalacao_eq_transformador VARCHAR(100), ds_tipo_instalacao_eq_transformador TEXT, id_tipo_ligacao INT,
  sg_tipo_ligacao VARCHAR(100), ds_tipo_ligacao TEXT, id_tipo_ligacao_interna INT,
  sg_tipo_ligacao_interna VARCHAR(100), ds_tipo_ligacao_interna TEXT, id_tipo_ligacao_interna_transformador INT,
  sg_tipo_ligacao_interna_transformador VARCHAR(100), ds_tipo_ligacao_interna_transformador TEXT,
  id_tipo_ligacao_nucleo INT, sg_tipo_ligacao_nucleo VARCHAR(100), ds_tipo_ligacao_nucleo TEXT,
  id_tipo_ligacao_transformador INT, sg_tipo_ligacao_transformador VARCHAR(100), ds_tipo_ligacao_transformador TEXT,
  id_tipo_ligacao_ventilacao INT, sg_tipo_ligacao_ventilacao VARCHAR(100), ds_tipo_ligacao_ventilacao TEXT,
  id_tipo_nucleo INT, sg_tipo_nucleo VARCHAR(100), ds_tipo_nucleo TEXT, id_tipo_tap INT, sg_tipo_tap VARCHAR(100),
  ds_tipo_tap TEXT, vl_tipo_tap DECIMAL(15,4), id_tipo_tap_nivel INT, vl_tipo_tap_nivel DECIMAL(15,4),
  id_tipo_transformador INT, sg_tipo_transformador VARCHAR(100), ds_tipo_transformador TEXT, id_tipo_ventilacao INT,
  sg_tipo_ventilacao VARCHAR(100), ds_tipo_ventilacao TEXT, id_un_transformador INT, ds_un_transformador TEXT,
  in_un_transformador TEXT, a1 DECIMAL(15,4), a2 DECIMAL(15,4), a3 DECIMAL(15,4), a4 DECIMAL(15,4), a5 DECIMAL(15,4),
  a6 DECIMAL(15,4), cm VARCHAR(100), ds_a1 TEXT, ds_a2 TEXT, ds_a3 TEXT, ds_a4 TEXT, ds_a5 TEXT, ds_a6 TEXT,
  ds_cm TEXT, ds_sc TEXT, ds_ti TEXT, ds_tuc TEXT, ds_uar TEXT, dt_compra DATETIME, dt_desativacao DATETIME,
  dt_fabricacao DATETIME, dt_imobilizacao DATETIME, dt_inspencao DATETIME, dt_instalacao DATETIME,
  dt_manutencao DATETIME, dt_movimentacao DATETIME, dt_retirado DATETIME, enrolamento_primario VARCHAR(100),
  enrolamento_secundario VARCHAR(100), id_alimentador INT, sg_alimentador VARCHAR(100), ds_alimentador TEXT,
  id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100), ds_conjunto_eletrico TEXT, id_distribuidora INT,
  sg_distribuidora VARCHAR(100), ds_distribuidora TEXT, id_fabricante INT, sg_fabricante VARCHAR(100),
  ds_fabricante TEXT, id_material_almox INT, ds_material_almox TEXT, id_perdas_trafo INT,
  sg_perdas_trafo VARCHAR(100), ds_perdas_trafo TEXT, id_proprietario INT, sg_proprietario VARCHAR(100),
  ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT, id_subestacao INT,
  sg_subestacao VARCHAR(100), ds_subestacao TEXT, id_tipo_classe_tensao INT, ds_tipo_classe_tensao TEXT,
  vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_comutacao INT, sg_tipo_comutacao VARCHAR(100), ds_tipo_comutacao TEXT,
  id_tipo_fase_conexao_primaria INT, sg_tipo_fase_conexao_primaria VARCHAR(100), ds_tipo_fase_conexao_primaria TEXT,
  id_tipo_fase_conexao_secundaria INT, sg_tipo_fase_conexao_secundaria VARCHAR(100),
  ds_tipo_fase_conexao_secundaria TEXT, id_tipo_fase_conexao_terciaria INT,
  sg_tipo_fase_conexao_terciaria VARCHAR(100), ds_tipo_fase_conexao_terciaria TEXT, id_tipo_fases_polos INT,
  sg_tipo_fases_polos VARCHAR(100), ds_tipo_fases_polos TEXT, id_tipo_potencia_aparente INT,
  ds_tipo_potencia_aparente TEXT, vl_tipo_potencia_aparente DECIMAL(15,4), id_tipo_protecao INT,
  sg_tipo_protecao VARCHAR(100), ds_tipo_protecao TEXT, id_tipo_tensao_primaria INT, ds_tipo_tensao_primaria TEXT,
  vl_tipo_tensao_primaria DECIMAL(15,4), id_tipo_tensao_secundaria INT, ds_tipo_tensao_secundaria TEXT,
  vl_tipo_tensao_secundaria DECIMAL(15,4), id_tipo_tensao_terciaria INT, ds_tipo_tensao_terciaria TEXT,
  vl_tipo_tensao_terciaria DECIMAL(15,4), massa DECIMAL(15,4), modelo VARCHAR(100), nr_serie VARCHAR(100), odi VARCHAR(100),
  pw_cobre DECIMAL(15,4), pw_ferro DECIMAL(15,4), qt_fases INT, sc VARCHAR(100), ti VARCHAR(100), tuc VARCHAR(100),
  uar VARCHAR(100), vl_impedancia DECIMAL(15,4), vl_r DECIMAL(15,4), vl_xhl DECIMAL(15,4), vl_xht DECIMAL(15,4),
  vl_xlt DECIMAL(15,4), x1 VARCHAR(1), x2 VARCHAR(1), x3 VARCHAR(1), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro de Equipamento Transformador';
CREATE TABLE IF NOT EXISTS eq_transformador_del (
  id INT PRIMARY KEY, enrolamento_primario VARCHAR(100), enrolamento_secundario VARCHAR(100), id_fase_primaria INT,
  sg_fase_primaria VARCHAR(100), ds_fase_primaria TEXT, id_fase_secundaria INT, sg_fase_secundaria VARCHAR(100),
  ds_fase_secundaria TEXT, id_fase_terciaria INT, id_perdas_trafo INT, sg_perdas_trafo VARCHAR(100),
  ds_perdas_trafo TEXT, id_potencia_nominal INT, ds_potencia_nominal TEXT, vl_potencia_nominal DECIMAL(15,4),
  id_tensao_primaria INT, ds_tensao_primaria TEXT, vl_tensao_primaria DECIMAL(15,4), id_tensao_secundaria INT,
  ds_tensao_secundaria TEXT, vl_tensao_secundaria DECIMAL(15,4), id_tensao_terciaria INT, id_tipo_classe_tensao INT,
  ds_tipo_classe_tensao TEXT, vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_comutacao INT,
  id_tipo_fase_conexao_primaria INT, sg_tipo_fase_conexao_primaria VARCHAR(100), ds_tipo_fase_conexao_primaria TEXT,
  id_tipo_fase_conexao_secundaria INT, sg_tipo_fase_conexao_secundaria VARCHAR(100),
  ds_tipo_fase_conexao_secundaria TEXT, id_tipo_fase_conexao_terciaria INT,
  sg_tipo_fase_conexao_terciaria VARCHAR(100), ds_tipo_fase_conexao_terciaria TEXT, id_tipo_fases_polos INT,
  sg_tipo_fases_polos VARCHAR(100), ds_tipo_fases_polos TEXT, id_tipo_potencia_aparente INT,
  ds_tipo_potencia_aparente TEXT, vl_tipo_potencia_aparente DECIMAL(15,4), id_tipo_protecao INT,
  sg_tipo_protecao VARCHAR(100), ds_tipo_protecao TEXT, id_tipo_tensao_primaria INT, ds_tipo_tensao_primaria TEXT,
  vl_tipo_tensao_primaria DECIMAL(15,4), id_tipo_tensao_secundaria INT, ds_tipo_tensao_secundaria TEXT,
  vl_tipo_tensao_secundaria DECIMAL(15,4), id_tipo_tensao_terciaria INT, ds_tipo_tensao_terciaria TEXT,
  vl_tipo_tensao_terciaria DECIMAL(15,4), pw_cobre DECIMAL(15,4), pw_ferro DECIMAL(15,4), qt_fases INT,
  vl_impedancia DECIMAL(15,4), vl_r DECIMAL(15,4), vl_xhl DECIMAL(15,4), vl_xht DECIMAL(15,4), vl_xlt DECIMAL(15,4),
  x1 VARCHAR(1), x2 VARCHAR(1), x3 VARCHAR(1)
) COMMENT='Cadastro de Equipamento Transformador - Dados Elétricos';
CREATE TABLE IF NOT EXISTS eq_transformador_dlo (
  id INT PRIMARY KEY, codbnc DECIMAL(15,4), dt_compra DATETIME, dt_fabricacao DATETIME, dt_inspencao DATETIME,
  dt_instalacao DATETIME, dt_manutencao DATETIME, dt_movimentacao DATETIME, id_alimentador INT,
  sg_alimentador VARCHAR(100), ds_alimentador TEXT, id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100),
  ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100), ds_distribuidora TEXT,
  id_fabricante INT, sg_fabricante VARCHAR(100), ds_fabricante TEXT, id_material_almox INT, ds_material_almox TEXT,
  id_proprietario INT, sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, id_subestacao INT,
  sg_subestacao VARCHAR(100), ds_subestacao TEXT, massa DECIMAL(15,4), modelo VARCHAR(100), nr_serie VARCHAR(100),
  numero_serie VARCHAR(100)
) COMMENT='Cadastro de Equipamento Transformador - Dados de Localização';
CREATE TABLE IF NOT EXISTS eq_transformador_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, analise_laudo TEXT, analise_requisicao TEXT, class_comercial TEXT,
  data_apontamento_laudo_almox DATETIME, data_laudo_almox DATETIME, data_requisicao_almox DATETIME,
  data_saida_almox DATETIME, desativa TINYINT(1) DEFAULT 0, dt_inicio DATETIME, dt_instalacao DATETIME,
  dt_instalacao_old DATETIME, dt_instalacao_new DATETIME, dt_retirada DATETIME, dt_retirado_old DATETIME,
  dt_retirado_new DATETIME, dt_termino DATETIME, id_eq_transformador_old INT, ds_eq_transformador_old TEXT,
  id_eq_transformador_new INT, ds_eq_transformador_new TEXT, id_laudo_almox INT, ds_laudo_almox TEXT,
  id_material_almox_old INT, ds_material_almox_old TEXT, id_material_almox_new INT, ds_material_almox_new TEXT,
  id_ordem_laudo_almox INT, id_ordem_saida_almox INT, id_os_comercial INT, id_pat INT, ds_pat TEXT,
  id_pat_det_old INT, id_pat_det_new INT, id_posicao_eq_transformador_old INT,
  sg_posicao_eq_transformador_old VARCHAR(100), ds_posicao_eq_transformador_old TEXT,
  id_posicao_eq_transformador_new INT, sg_posicao_eq_transformador_new VARCHAR(100),
  ds_posicao_eq_transformador_new TEXT, id_proprietario_old INT, sg_proprietario_old VARCHAR(100),
  ds_proprietario_old TEXT, id_proprietario_new INT, sg_proprietario_new VARCHAR(100), ds_proprietario_new TEXT,
  id_regiao_old INT, sg_regiao_old VARCHAR(100), ds_regiao_old TEXT, id_regiao_new INT, sg_regiao_new VARCHAR(100),
  ds_regiao_new TEXT, id_saida_almox INT, ds_saida_almox TEXT, id_situacao_eq_transformador_old INT,
  sg_situacao_eq_transformador_old VARCHAR(100), ds_situacao_eq_transformador_old TEXT,
  id_situacao_eq_transformador_new INT, sg_situacao_eq_transformador_new VARCHAR(100),
  ds_situacao_eq_transformador_new TEXT, id_sub_os_comercial INT, id_tipo_fases_polos_old INT,
  sg_tipo_fases_polos_old VARCHAR(100), ds_tipo_fases_polos_old TEXT, id_tipo_fases_polos_new INT,
  sg_tipo_fases_polos_new VARCHAR(100), ds_tipo_fases_polos_new TEXT, id_tipo_motivo_movimento INT,
  sg_tipo_motivo_movimento VARCHAR(100), ds_tipo_motivo_movimento TEXT, id_tipo_pnt_causas INT,
  sg_tipo_pnt_causas VARCHAR(100), ds_tipo_pnt_causas TEXT, id_tipo_pnt_mov_clas INT,
  sg_tipo_pnt_mov_clas VARCHAR(100), ds_tipo_pnt_mov_clas TEXT, id_tipo_pnt_movimento INT,
  sg_tipo_pnt_movimento VARCHAR(100), ds_tipo_pnt_movimento TEXT, id_tipo_potencia_aparente_old INT,
  ds_tipo_potencia_aparente_old TEXT, vl_tipo_potencia_aparente_old DECIMAL(15,4), id_tipo_potencia_aparente_new INT,
  ds_tipo_potencia_aparente_new TEXT, vl_tipo_potencia_aparente_new DECIMAL(15,4), id_tipo_transformador_old INT,
  sg_tipo_transformador_old VARCHAR(100), ds_tipo_transformador_old TEXT, id_tipo_transformador_new INT,
  sg_tipo_transformador_new VARCHAR(100), ds_tipo_transformador_new TEXT, id_un_transformador INT,
  ds_un_transformador TEXT, in_un_transformador TEXT, nr_serie_old VARCHAR(100), nr_serie_new VARCHAR(100), observacao TEXT,
  ordem_laudo_almox INT, ordem_saida_almox INT, parecer TEXT, pat_det_cod_ordem_bd_vida_old VARCHAR(100),
  pat_det_cod_ordem_bd_vida_new VARCHAR(100), pat_det_modelo_ordem_bd_vida_old VARCHAR(100),
  pat_det_modelo_ordem_bd_vida_new VARCHAR(100), pat_det_sub_ordem_bd_vida_old VARCHAR(100),
  pat_det_sub_ordem_bd_vida_new VARCHAR(100), sequencia_os INT, status_os_comercial VARCHAR(100),
  status_sub_os_comercial VARCHAR(100), sub_ordem_laudo_almox INT, sub_ordem_saida_almox INT,
  tipo_ordem_laudo_almox VARCHAR(100), tipo_ordem_saida_almox VARCHAR(100), id_eq_transformador INT,
  id_situacao_eq_transformador INT, id_parent INT, id_tipo_eq_movimento INT, id_tipo_situacao_dmv INT,
  dt_movimento DATETIME, dt_retirado DATETIME, id_regiao INT, id_seq_fatd INT, id_os_fatd INT, id_sub_os_fatd INT,
  id_pat_det INT, modelo VARCHAR(100), ordem VARCHAR(100), sub_ordem VARCHAR(100),
  pat_det_modelo_ordem_bd_vida VARCHAR(100), pat_det_cod_ordem_bd_vida VARCHAR(100),
  pat_det_sub_ordem_bd_vida VARCHAR(100), id_laudo INT DEFAULT 0, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Movimento Eq. Transformador';
CREATE TABLE IF NOT EXISTS eq_transformador_pat (
  id INT PRIMARY KEY, a1 DECIMAL(15,4), a2 DECIMAL(15,4), a3 DECIMAL(15,4), a4 DECIMAL(15,4), a5 DECIMAL(15,4),
  a6 DECIMAL(15,4), cm VARCHAR(100), ds_a1 TEXT, ds_a2 TEXT, ds_a3 TEXT, ds_a4 TEXT, ds_a5 TEXT, ds_a6 TEXT,
  ds_cm TEXT, ds_sc TEXT, ds_ti TEXT, ds_tuc TEXT, ds_uar TEXT, dt_desativacao DATETIME, dt_imobilizacao DATETIME,
  odi VARCHAR(100), sc VARCHAR(100), ti VARCHAR(100), tuc VARCHAR(100), uar VARCHAR(100)
) COMMENT='Cadastro de Equipamento Transformador - Dados Patrimoniais';
CREATE TABLE IF NOT EXISTS estrutura_altura (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, valor DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Altura da Estrutura';
CREATE TABLE IF NOT EXISTS estrutura_esforco (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, valor DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Esforço da Estrutura';
CREATE TABLE IF NOT EXISTS estrutura_material (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro Estrutura de Material';
CREATE TABLE IF NOT EXISTS estrutura_tipo (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Estrutura';
CREATE TABLE IF NOT EXISTS fabricante (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_tipo_pessoa INT,
  sg_tipo_pessoa VARCHAR(100), ds_tipo_pessoa TEXT, cpf_cnpj VARCHAR(100), fone VARCHAR(100), id_cep_bairro INT,
  ds_cep_bairro TEXT, id_cep_cidade INT, ds_cep_cidade TEXT, id_cep_distrito INT, ds_cep_distrito TEXT,
  id_cep_logradouro INT, ds_cep_logradouro TEXT, id_cep_uf INT, sg_cep_uf VARCHAR(100), ds_cep_uf TEXT,
  id_fabricante_bd_medicao INT, sg_fabricante_bd_medicao VARCHAR(100), ds_fabricante_bd_medicao TEXT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Fabricante';
CREATE TABLE IF NOT EXISTS faixa_tensao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_tipo_classe_tensao INT,
  ds_tipo_classe_tensao TEXT, vl_tipo_classe_tensao DECIMAL(15,4), tensao_fim DECIMAL(15,4),
  tensao_ini DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Faixa de Tensão';
CREATE TABLE IF NOT EXISTS grandeza_medida_eq_medidor (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Grandeza Medida Equipamento Medidor';
CREATE TABLE IF NOT EXISTS interrupcao_assimetrica (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, valor DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Interrupção Assimétrica';
CREATE TABLE IF NOT EXISTS job_fila (
  id INT AUTO_INCREMENT PRIMARY KEY, tabela VARCHAR(100), id_registro INT, rotina VARCHAR(100), data_hora DATETIME
) COMMENT='Fila de Tarefas';
CREATE TABLE IF NOT EXISTS laudo (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, ds_tipo_laudo TEXT, ds_tipo_laudo_destino TEXT,
  ds_tipo_laudo_origem TEXT, id_tipo_laudo INT, id_tipo_laudo_destino INT, id_tipo_laudo_origem INT,
  sg_tipo_laudo VARCHAR(100), sg_tipo_laudo_destino VARCHAR(100), sg_tipo_laudo_origem VARCHAR(100),
  sigla VARCHAR(100), dt_laudo DATETIME, tabela VARCHAR(100), quantidade INT, observacao TEXT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Laudo';
CREATE TABLE IF NOT EXISTS modulo_corte_eq_medidor (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Modulo Corte Equipamento Medidor';
CREATE TABLE IF NOT EXISTS modulo_display_eq_medidor (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Módulo de Display do Equipamento Medidor';
CREATE TABLE IF NOT EXISTS os_ponto_referencia (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='OS Ponto Referência';
CREATE TABLE IF NOT EXISTS pat (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, acoc_dt_emissao_bd_vida DATETIME, beneficiado_bd_vida TEXT,
  cod_ordem_bd_vida VARCHAR(100), descricao_bd_vida TEXT, dt_inicio DATETIME, dt_termino DATETIME,
  id_orcamento_string_bd_vida INT, id_ordem_bd_vida INT, id_pat INT, id_regiao INT, sg_regiao VARCHAR(100),
  ds_regiao TEXT, id_tipo_patrimonio INT, sg_tipo_patrimonio VARCHAR(100), ds_tipo_patrimonio TEXT,
  modelo_ordem_bd_vida VARCHAR(100), motivo_bd_vida TEXT, sub_ordem_bd_vida VARCHAR(100),
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Patrimônio';
CREATE TABLE IF NOT EXISTS pat_det (
  id INT AUTO_INCREMENT PRIMARY KEY, cod_ordem_bd_vida VARCHAR(100), id_pat INT, modelo_ordem_bd_vida VARCHAR(100),
  sub_ordem_bd_vida VARCHAR(100), descricao TEXT, id_regiao INT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Patrimônio Detalhes';
CREATE TABLE IF NOT EXISTS pat_eq_medidor (
  id INT AUTO_INCREMENT PRIMARY KEY, dt_desativacao DATETIME, dt_imobilizacao DATETIME, id_eq_medidor INT,
  sg_eq_medidor VARCHAR(100), ds_eq_medidor TEXT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Patrimônio - Eq.Medidor';
CREATE TABLE IF NOT EXISTS perdas_trafo (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_faixa_tensao INT,
  sg_faixa_tensao VARCHAR(100), ds_faixa_tensao TEXT, id_tipo_potencia_aparente INT, ds_tipo_potencia_aparente TEXT,
  vl_tipo_potencia_aparente DECIMAL(15,4), pe_impedancia DECIMAL(15,4), pe_reatancia DECIMAL(15,4),
  pe_resitencia DECIMAL(15,4), pp_cobre DECIMAL(15,4), pp_ferro DECIMAL(15,4), pw_cobre DECIMAL(15,4),
  pw_ferro DECIMAL(15,4), qt_fases INT, pe_impedacia DECIMAL(15,4), pe_resistencia DECIMAL(15,4),
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Perdas no Trafo';
CREATE TABLE IF NOT EXISTS pn_estrutura_estais (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Estais para as Estruturas';
CREATE TABLE IF NOT EXISTS pn_estrutura_material (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, extra TINYINT(1) DEFAULT 0,
  id_antigo BIGINT, id_material_almox INT, ds_material_almox TEXT, id_pn_grupo_material INT,
  sg_pn_grupo_material VARCHAR(100), ds_pn_grupo_material TEXT, id_pn_unidade_material INT,
  sg_pn_unidade_material VARCHAR(100), ds_pn_unidade_material TEXT, sg_unidade VARCHAR(100), ds_unidade TEXT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro do Material para Estruturas';
CREATE TABLE IF NOT EXISTS pn_estrutura_protecao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Proteção para as Estruturas';
CREATE TABLE IF NOT EXISTS pn_estruturas (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_pn_grupo_estruturas INT,
  sg_pn_grupo_estruturas VARCHAR(100), ds_pn_grupo_estruturas TEXT, id_pn_subgrupo_estruturas INT,
  sg_pn_subgrupo_estruturas VARCHAR(100), ds_pn_subgrupo_estruturas TEXT, sg_grupo VARCHAR(100), ds_grupo TEXT,
  sg_subgrupo VARCHAR(100), ds_subgrupo TEXT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Estruturas';
CREATE TABLE IF NOT EXISTS pn_estruturas_cus (
  id INT AUTO_INCREMENT PRIMARY KEY, id_pn_estruturas INT, id_tipo_custos INT, ds_tipo_custos TEXT,
  vl_tipo_custos DECIMAL(15,4), qt_horas INT, vl_horas DECIMAL(15,4), vl_total DECIMAL(15,4),
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Ponto Notável Estruturas Custos';
CREATE TABLE IF NOT EXISTS pn_estruturas_mat (
  id INT AUTO_INCREMENT PRIMARY KEY, id_pn_estrutura_material INT, sg_pn_estrutura_material VARCHAR(100),
  ds_pn_estrutura_material TEXT, id_pn_estruturas INT, id_pn_grupo_material INT, sg_pn_grupo_material VARCHAR(100),
  ds_pn_grupo_material TEXT, id_pn_unidade_material INT, sg_pn_unidade_material VARCHAR(100),
  ds_pn_unidade_material TEXT, qt_material INT, ds_pn_estruturas TEXT, sg_pn_estruturas VARCHAR(100),
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Material da Estrutura';
CREATE TABLE IF NOT EXISTS pn_estruturas_mat_car (
  id INT AUTO_INCREMENT PRIMARY KEY, id_caracteristica INT, sg_caracteristica VARCHAR(100), ds_caracteristica TEXT,
  id_pn_estrutura_material INT, sg_pn_estrutura_material VARCHAR(100), ds_pn_estrutura_material TEXT,
  id_pn_estruturas INT, id_pn_grupo_material INT, sg_pn_grupo_material VARCHAR(100), ds_pn_grupo_material TEXT,
  id_pn_unidade_material INT, sg_pn_unidade_material VARCHAR(100), ds_pn_unidade_material TEXT,
  neutro TINYINT(1) DEFAULT 0, nivel INT, qt_fases INT, qt_material INT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Ponto Notável Estruturas Material Característica';
CREATE TABLE IF NOT EXISTS pn_grupo_estruturas (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Grupos  para Estruturas de Ponto Notável';
CREATE TABLE IF NOT EXISTS pn_grupo_material (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Grupo de Material para as Estruturas';
CREATE TABLE IF NOT EXISTS pn_subgrupo_estruturas (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_pn_grupo_estruturas INT,
  sg_pn_grupo_estruturas VARCHAR(100), ds_pn_grupo_estruturas TEXT, sg_grupo VARCHAR(100), ds_grupo TEXT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Sub Grupos Estruturas';
CREATE TABLE IF NOT EXISTS pn_unidade_material (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Unidade do Material para Estruturas';
CREATE TABLE IF NOT EXISTS poligonal (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_antigo BIGINT, id_distribuidora INT,
  sg_distribuidora VARCHAR(100), ds_distribuidora TEXT, id_tipo_grupo_pol INT, sg_tipo_grupo_pol VARCHAR(100),
  ds_tipo_grupo_pol TEXT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255),
  data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Poligonal';
CREATE TABLE IF NOT EXISTS poligonal_coo (
  id INT AUTO_INCREMENT PRIMARY KEY, id_poligonal INT, sg_poligonal VARCHAR(100), ds_poligonal TEXT, nox DOUBLE,
  noy DOUBLE, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Poligonal Coordenadas';
CREATE TABLE IF NOT EXISTS ponto_iluminacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, arquivo_simbologia TEXT, d_angulo DOUBLE,
  d_nox DOUBLE, d_noy DOUBLE, dt_conexao DATETIME, f_nox DOUBLE, f_noy DOUBLE, id_antigo BIGINT,
  id_posicao_ponto_iluminacao INT, sg_posicao_ponto_iluminacao VARCHAR(100), ds_posicao_ponto_iluminacao TEXT,
  id_situacao_ponto_iluminacao INT, sg_situacao_ponto_iluminacao VARCHAR(100), ds_situacao_ponto_iluminacao TEXT,
  id_tipo_classe INT, sg_tipo_classe VARCHAR(100), ds_tipo_classe TEXT, id_tipo_classe_sub INT,
  sg_tipo_classe_sub VARCHAR(100), ds_tipo_classe_sub TEXT, id_tipo_grupo_tarifario INT,
  sg_tipo_grupo_tarifario VARCHAR(100), ds_tipo_grupo_tarifario TEXT, id_tipo_grupo_tensao INT,
  sg_tipo_grupo_tensao VARCHAR(100), ds_tipo_grupo_tensao TEXT, id_tipo_sistema_atendimento INT,
  sg_tipo_sistema_atendimento VARCHAR(100), ds_tipo_sistema_atendimento TEXT, lampada_medicao TINYINT(1) DEFAULT 0,
  qt_lampadas INT, qt_ligadas INT, t_angulo DOUBLE, t_nox DOUBLE, t_noy DOUBLE, texto TEXT,
  d_fixar TINYINT(1) DEFAULT 0, fator_potencia DECIMAL(15,4), id_alimentador INT, sg_alimentador VARCHAR(100),
  ds_alimentador TEXT, id_cep_bairro INT, ds_cep_bairro TEXT, id_cep_cidade INT, ds_cep_cidade TEXT,
  id_cep_distrito INT, ds_cep_distrito TEXT, id_cep_logradouro INT, ds_cep_logradouro TEXT, id_cep_uf INT,
  sg_cep_uf VARCHAR(100), ds_cep_uf TEXT, id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100),
  ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100), ds_distribuidora TEXT,
  id_ponto_notavel INT, sg_ponto_notavel VARCHAR(100), ds_ponto_notavel TEXT, id_proprietario INT,
  sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT,
  id_reles INT, sg_reles VARCHAR(100), ds_reles TEXT, id_subestacao INT, sg_subestacao VARCHAR(100),
  ds_subestacao TEXT, id_tipo_braco_luminaria INT, sg_tipo_braco_luminaria VARCHAR(100),
  ds_tipo_braco_luminaria TEXT, id_tipo_controle_iluminacao INT, sg_tipo_controle_iluminacao VARCHAR(100),
  ds_tipo_controle_iluminacao TEXT, id_tipo_eq_partida_iluminacao INT, sg_tipo_eq_partida_iluminacao VARCHAR(100),
  ds_tipo_eq_partida_iluminacao TEXT, id_tipo_fase_conexao INT, sg_tipo_fase_conexao VARCHAR(100),
  ds_tipo_fase_conexao TEXT, id_tipo_lampada INT, sg_tipo_lampada VARCHAR(100), ds_tipo_lampada TEXT,
  id_tipo_luminaria INT, sg_tipo_luminaria VARCHAR(100), ds_tipo_luminaria TEXT, id_tipo_potencia_iluminacao INT,
  sg_tipo_potencia_iluminacao VARCHAR(100), ds_tipo_potencia_iluminacao TEXT, id_tipo_tensao INT,
  ds_tipo_tensao TEXT, vl_tipo_tensao DECIMAL(15,4), id_un_consumidor INT, ds_un_consumidor TEXT,
  id_un_transformador INT, ds_un_transformador TEXT, in_un_transformador TEXT, pd_reator DECIMAL(15,4),
  periodicidade INT, posicao INT, potencia_lampada DECIMAL(15,4), potencia_reator DECIMAL(15,4),
  pw_reator DECIMAL(15,4), pw_rele DECIMAL(15,4), t_fixar TINYINT(1) DEFAULT 0, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro de Ponto de Iluminação';
CREATE TABLE IF NOT EXISTS ponto_iluminacao_del (
  id INT PRIMARY KEY, id_tipo_braco_luminaria INT, sg_tipo_braco_luminaria VARCHAR(100),
  ds_tipo_braco_luminaria TEXT, id_tipo_controle_iluminacao INT, sg_tipo_controle_iluminacao VARCHAR(100),
  ds_tipo_controle_iluminacao TEXT, id_tipo_eq_partida_iluminacao INT, sg_tipo_eq_partida_iluminacao VARCHAR(100),
  ds_tipo_eq_partida_iluminacao TEXT, id_tipo_fase_conexao INT, sg_tipo_fase_conexao VARCHAR(100),
  ds_tipo_fase_conexao TEXT, id_tipo_lampada INT, sg_tipo_lampada VARCHAR(100), ds_tipo_lampada TEXT,
  id_tipo_luminaria INT, sg_tipo_luminaria VARCHAR(100), ds_tipo_luminaria TEXT, id_tipo_potencia_iluminacao INT,
  sg_tipo_potencia_iluminacao VARCHAR(100), ds_tipo_potencia_iluminacao TEXT, id_tipo_tensao INT,
  ds_tipo_tensao TEXT, vl_tipo_tensao DECIMAL(15,4)
) COMMENT='Cadastro de Ponto de Iluminação - Dados Elétricos';
CREATE TABLE IF NOT EXISTS ponto_iluminacao_dft (
  id INT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT
) COMMENT='Cadastro de Ponto de Iluminação - Dados de Faturamento';
CREATE TABLE IF NOT EXISTS ponto_iluminacao_dlo (
  id INT PRIMARY KEY, ctrl_upd_dlo DECIMAL(15,4), id_alimentador INT, sg_alimentador VARCHAR(100),
  ds_alimentador TEXT, id_bairro INT, ds_bairro TEXT, id_cidade INT, ds_cidade TEXT, id_conjunto_eletrico INT,
  sg_conjunto_eletrico VARCHAR(100), ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100),
  ds_distribuidora TEXT, id_distrito INT, ds_distrito TEXT, id_logradouro INT, ds_logradouro TEXT,
  id_ponto_notavel INT, sg_ponto_notavel VARCHAR(100), ds_ponto_notavel TEXT, id_proprietario INT,
  sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT,
  id_reles INT, sg_reles VARCHAR(100), ds_reles TEXT, id_subestacao INT, sg_subestacao VARCHAR(100),
  ds_subestacao TEXT, id_uf INT, sg_uf VARCHAR(100), ds_uf TEXT, id_un_transformador INT, ds_un_transformador TEXT,
  in_un_transformador TEXT, posicao INT
) COMMENT='Cadastro de Ponto de Iluminação - Dados de Localização';
CREATE TABLE IF NOT EXISTS ponto_notavel (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, arquivo_simbologia TEXT, d_angulo DOUBLE,
  d_nox DOUBLE, d_noy DOUBLE, dt_fabricacao DATETIME, dt_instalacao DATETIME, dt_movimentacao DATETIME,
  id_antigo BIGINT, id_bairro INT, ds_bairro TEXT, id_caracteristica INT, sg_caracteristica VARCHAR(100),
  ds_caracteristica TEXT, id_cidade INT, ds_cidade TEXT, id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100),
  ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100), ds_distribuidora TEXT,
  id_distrito INT, ds_distrito TEXT, id_logradouro INT, ds_logradouro TEXT, id_proprietario INT,
  sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT,
  id_situacao INT, sg_situacao VARCHAR(100), ds_situacao TEXT, id_situacao_ponto_notavel INT,
  sg_situacao_ponto_notavel VARCHAR(100), ds_situacao_ponto_notavel TEXT, id_tipo_instalacao INT,
  sg_tipo_instalacao VARCHAR(100), ds_tipo_instalacao TEXT, id_tipo_ponto_notavel INT,
  sg_tipo_ponto_notavel VARCHAR(100), ds_tipo_ponto_notavel TEXT, id_uf INT, sg_uf VARCHAR(100), ds_uf TEXT,
  nr_serie VARCHAR(100), numero_serie INT, qt_uso_mutuo INT, r_nox DOUBLE, r_noy DOUBLE, t_angulo DOUBLE, texto TEXT,
  v_nox DOUBLE, v_noy DOUBLE, a1 DECIMAL(15,4), a2 DECIMAL(15,4), a3 DECIMAL(15,4), a4 DECIMAL(15,4),
  a5 DECIMAL(15,4), a6 DECIMAL(15,4), cm VARCHAR(100), d_fixar TINYINT(1) DEFAULT 0, ds_a1 TEXT, ds_a2 TEXT,
  ds_a3 TEXT, ds_a4 TEXT, ds_a5 TEXT, ds_a6 TEXT, ds_cm TEXT, ds_sc TEXT, ds_ti TEXT, ds_tuc TEXT, ds_uar TEXT,
  dt_compra DATETIME, dt_desativacao DATETIME, dt_imobilizacao DATETIME, dt_retirado DATETIME, id_cep_bairro INT,
  ds_cep_bairro TEXT, id_cep_cidade INT, ds_cep_cidade TEXT, id_cep_distrito INT, ds_cep_distrito TEXT,
  id_cep_logradouro INT, ds_cep_logradouro TEXT, id_cep_uf INT, sg_cep_uf VARCHAR(100), ds_cep_uf TEXT,
  id_estrutura_altura INT, ds_estrutura_altura TEXT, vl_estrutura_altura DECIMAL(15,4), id_estrutura_esforco INT,
  ds_estrutura_esforco TEXT, vl_estrutura_esforco DECIMAL(15,4), id_estrutura_material INT,
  sg_estrutura_material VARCHAR(100), ds_estrutura_material TEXT, id_estrutura_tipo INT,
  sg_estrutura_tipo VARCHAR(100), ds_estrutura_tipo TEXT, id_material_almox INT, ds_material_almox TEXT,
  odi VARCHAR(100), sc VARCHAR(100), t_fixar TINYINT(1) DEFAULT 0, t_nox DOUBLE, t_noy DOUBLE, ti VARCHAR(100),
  tuc VARCHAR(100), uar VARCHAR(100), padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255),
  data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro de Ponto Notável';
CREATE TABLE IF NOT EXISTS ponto_notavel_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, analise_laudo TEXT, analise_requisicao TEXT, class_comercial TEXT,
  data_apontamento_laudo_almox DATETIME, data_laudo_almox DATETIME, data_requisicao_almox DATETIME,
  data_saida_almox DATETIME, desativa TINYINT(1) DEFAULT 0, dt_inicio DATETIME, dt_instalacao DATETIME,
  dt_instalacao_old DATETIME, dt_instalacao_new DATETIME, dt_retirada DATETIME, dt_retirado_old DATETIME,
  dt_retirado_new DATETIME, dt_termino DATETIME, id_caracteristica_old INT, sg_caracteristica_old VARCHAR(100),
  ds_caracteristica_old TEXT, id_caracteristica_new INT, sg_caracteristica_new VARCHAR(100),
  ds_caracteristica_new TEXT, id_estrutura_altura_old INT, ds_estrutura_altura_old TEXT,
  vl_estrutura_altura_old DECIMAL(15,4), id_estrutura_altura_new INT, ds_estrutura_altura_new TEXT,
  vl_estrutura_altura_new DECIMAL(15,4), id_estrutura_esforco_old INT, ds_estrutura_esforco_old TEXT,
  vl_estrutura_esforco_old DECIMAL(15,4), id_estrutura_esforco_new INT, ds_estrutura_esforco_new TEXT,
  vl_estrutura_esforco_new DECIMAL(15,4), id_estrutura_material_old INT, sg_estrutura_material_old VARCHAR(100),
  ds_estrutura_material_old TEXT, id_estrutura_material_new INT, sg_estrutura_material_new VARCHAR(100),
  ds_estrutura_material_new TEXT, id_estrutura_tipo_old INT, sg_estrutura_tipo_old VARCHAR(100),
  ds_estrutura_tipo_old TEXT, id_estrutura_tipo_new INT, sg_estrutura_tipo_new VARCHAR(100),
  ds_estrutura_tipo_new TEXT, id_laudo_almox INT, ds_laudo_almox TEXT, id_material_almox_old INT,
  ds_material_almox_old TEXT, id_material_almox_new INT, ds_material_almox_new TEXT, id_ordem_laudo_almox INT,
  id_ordem_saida_almox INT, id_os_comercial INT, id_pat INT, ds_pat TEXT, id_pat_det_old INT, id_pat_det_new INT,
  id_ponto_notavel_old INT, sg_ponto_notavel_old VARCHAR(100), ds_ponto_notavel_old TEXT, id_ponto_notavel_new INT,
  sg_ponto_notavel_new VARCHAR(100), ds_ponto_notavel_new TEXT, id_regiao_old INT, sg_regiao_old VARCHAR(100),
  ds_regiao_old TEXT, id_regiao_new INT, sg_regiao_new VARCHAR(100), ds_regiao_new TEXT, id_saida_almox INT,
  ds_saida_almox TEXT, id_situacao_ponto_notavel_old INT, sg_situacao_ponto_notavel_old VARCHAR(100),
  ds_situacao_ponto_notavel_old TEXT, id_situacao_ponto_notavel_new INT, sg_situacao_ponto_notavel_new VARCHAR(100),
  ds_situacao_ponto_notavel_new TEXT, id_sub_os_comercial INT, id_tipo_pnt_causas INT,
  sg_tipo_pnt_causas VARCHAR(100), ds_tipo_pnt_causas TEXT, id_tipo_pnt_mov_clas INT,
  sg_tipo_pnt_mov_clas VARCHAR(100), ds_tipo_pnt_mov_clas TEXT, id_tipo_pnt_movimento INT,
  sg_tipo_pnt_movimento VARCHAR(100), ds_tipo_pnt_movimento TEXT, observacao TEXT, ordem_laudo_almox INT,
  ordem_saida_almox INT, parecer TEXT, pat_det_cod_ordem_bd_vida_old VARCHAR(100),
  pat_det_cod_ordem_bd_vida_new VARCHAR(100), pat_det_modelo_ordem_bd_vida_old VARCHAR(100),
  pat_det_modelo_ordem_bd_vida_new VARCHAR(100), pat_det_sub_ordem_bd_vida_old VARCHAR(100),
  pat_det_sub_ordem_bd_vida_new VARCHAR(100), sequencia_os INT, sub_ordem_laudo_almox INT, sub_ordem_saida_almox INT,
  tipo_ordem_laudo_almox VARCHAR(100), tipo_ordem_saida_almox VARCHAR(100), ctrl_par VARCHAR(100),
  ds_caracteristica TEXT, ds_material_almox TEXT, ds_ponto_notavel TEXT, ds_prj TEXT, ds_regiao TEXT,
  ds_situacao_ponto_notavel TEXT, ds_tipo_eq_movimento TEXT, ds_tipo_situacao_dmv TEXT, dt_movimento DATETIME,
  dt_retirado DATETIME, id_caracteristica INT, id_laudo INT DEFAULT 0, id_material_almox INT, id_os_fatd INT,
  id_parent INT, id_pat_det INT, id_ponto_notavel INT, id_prj INT, id_regiao INT, id_seq_fatd INT,
  id_situacao_ponto_notavel INT, id_sub_os_fatd INT, id_tipo_eq_movimento INT, id_tipo_situacao_dmv INT,
  modelo VARCHAR(100), ordem VARCHAR(100), quantidade DECIMAL(15,4), sg_caracteristica VARCHAR(100),
  sg_ponto_notavel VARCHAR(100), sg_prj VARCHAR(100), sg_regiao VARCHAR(100), sg_situacao_ponto_notavel VARCHAR(100),
  sg_tipo_eq_movimento VARCHAR(100), sg_tipo_situacao_dmv VARCHAR(100), sub_ordem VARCHAR(100), validacao TEXT,
  id_tipo_motivo_movimento INT, pat_det_modelo_ordem_bd_vida VARCHAR(100), pat_det_cod_ordem_bd_vida VARCHAR(100),
  pat_det_sub_ordem_bd_vida VARCHAR(100), padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Movimento do Ponto Notável';
CREATE TABLE IF NOT EXISTS ponto_notavel_estais (
  id INT AUTO_INCREMENT PRIMARY KEY, arquivo_simbologia TEXT, d_angulo DOUBLE, d_nox DOUBLE, d_noy DOUBLE,
  dt_instalacao DATETIME, id_pn_estrutura_estais INT, sg_pn_estrutura_estais VARCHAR(100),
  ds_pn_estrutura_estais TEXT, id_pn_estruturas INT, sg_pn_estruturas VARCHAR(100), ds_pn_estruturas TEXT,
  id_ponto_notavel INT, sg_ponto_notavel VARCHAR(100), ds_ponto_notavel TEXT, r_nox DOUBLE, r_noy DOUBLE,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Ponto Notável Estais';
CREATE TABLE IF NOT EXISTS ponto_notavel_estruturas (
  id INT AUTO_INCREMENT PRIMARY KEY, dt_instalacao DATETIME, id_pn_estruturas INT, sg_pn_estruturas VARCHAR(100),
  ds_pn_estruturas TEXT, id_ponto_notavel INT, sg_ponto_notavel VARCHAR(100), ds_ponto_notavel TEXT, nivel INT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro Ponto Notável Estruturas';
CREATE TABLE IF NOT EXISTS ponto_notavel_laudo_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, id_laudo_almox INT, ds_laudo_almox TEXT, id_material_origem INT, id_parent INT,
  quantidade_origem DECIMAL(15,4), id_ponto_notavel_dmv INT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Ponto Notável Laudo Movimento';
CREATE TABLE IF NOT EXISTS ponto_notavel_pat (
  id INT PRIMARY KEY, a1 DECIMAL(15,4), a2 DECIMAL(15,4), a3 DECIMAL(15,4), a4 DECIMAL(15,4), a5 DECIMAL(15,4),
  a6 DECIMAL(15,4), cm VARCHAR(100), ds_a1 TEXT, ds_a2 TEXT, ds_a3 TEXT, ds_a4 TEXT, ds_a5 TEXT, ds_a6 TEXT,
  ds_cm TEXT, ds_sc TEXT, ds_ti TEXT, ds_tuc TEXT, ds_uar TEXT, dt_desativacao DATETIME, dt_imobilizacao DATETIME,
  odi VARCHAR(100), sc VARCHAR(100), ti VARCHAR(100), tuc VARCHAR(100), uar VARCHAR(100)
) COMMENT='Cadastro de Ponto Notável - Dados Patrimoniais';
CREATE TABLE IF NOT EXISTS ponto_notavel_protecoes (
  id INT AUTO_INCREMENT PRIMARY KEY, arquivo_simbologia TEXT, d_angulo DOUBLE, d_nox DOUBLE, d_noy DOUBLE,
  dt_inspencao DATETIME, dt_instalacao DATETIME, id_pn_estrutura_protecao INT, sg_pn_estrutura_protecao VARCHAR(100),
  ds_pn_estrutura_protecao TEXT, id_pn_estruturas INT, sg_pn_estruturas VARCHAR(100), ds_pn_estruturas TEXT,
  id_ponto_notavel INT, sg_ponto_notavel VARCHAR(100), ds_ponto_notavel TEXT, r_nox DOUBLE, r_noy DOUBLE,
  vl_r_aterramento DECIMAL(15,4), vl_r_solo DECIMAL(15,4), d_fixar TINYINT(1) DEFAULT 0, dt_compra DATETIME,
  dt_fabricacao DATETIME, dt_manutencao DATETIME, dt_movimentacao DATETIME, dt_retirada DATETIME, t_angulo DOUBLE,
  t_fixar TINYINT(1) DEFAULT 0, t_nox DOUBLE, t_noy DOUBLE, texto TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro Ponto Notável Proteções';
CREATE TABLE IF NOT EXISTS ponto_notavel_rel (
  id INT AUTO_INCREMENT PRIMARY KEY, id_ponto_notavel_1 INT, sg_ponto_notavel_1 VARCHAR(100),
  ds_ponto_notavel_1 TEXT, id_ponto_notavel_2 INT, sg_ponto_notavel_2 VARCHAR(100), ds_ponto_notavel_2 TEXT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Ponto Notável Relacionamento';
CREATE TABLE IF NOT EXISTS ponto_notavel_saida_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, id_saida_almox INT, ds_saida_almox TEXT, id_material INT, id_parent INT,
  quantidade_saida DECIMAL(15,4), id_ponto_notavel_dmv INT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Ponto Notável Saida Movimento';
CREATE TABLE IF NOT EXISTS ponto_notavel_usuo_mutuo (
  id INT AUTO_INCREMENT PRIMARY KEY, dt_instalacao DATETIME, id_empresa_usuo_mutuo INT,
  sg_empresa_usuo_mutuo VARCHAR(100), ds_empresa_usuo_mutuo TEXT, id_ponto_notavel INT,
  sg_ponto_notavel VARCHAR(100), ds_ponto_notavel TEXT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro Ponto Notável Uso Mútuo';
CREATE TABLE IF NOT EXISTS posicao_conjunto_medicao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Posição do Conjunto de Medição';
CREATE TABLE IF NOT EXISTS posicao_eq_compensador_reativo (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Posição do Equipamento Compensador de Reativo';
CREATE TABLE IF NOT EXISTS posicao_eq_regulador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Posição de Equipamento Regulador';
CREATE TABLE IF NOT EXISTS posicao_eq_seccionador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Posição de Equipamento Seccionador';
CREATE TABLE IF NOT EXISTS posicao_eq_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Posição do Equipamento Transformador';
CREATE TABLE IF NOT EXISTS posicao_ponto_iluminacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Posição do Ponto de Iluminação';
CREATE TABLE IF NOT EXISTS posicao_un_consumidor (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Posição da Unidade Consumidor';
CREATE TABLE IF NOT EXISTS prj (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, dt_inicio DATETIME, dt_prevista DATETIME,
  dt_termino DATETIME, id_pat INT, ds_pat TEXT, id_tipo_projeto INT, sg_tipo_projeto VARCHAR(100),
  ds_tipo_projeto TEXT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Projeto';
CREATE TABLE IF NOT EXISTS prj_eq_seccionador (
  id INT AUTO_INCREMENT PRIMARY KEY, id_prj INT, sg_prj VARCHAR(100), ds_prj TEXT, id_eq_seccionador INT, id_tipo_prj_movto_item INT, ds_tipo_prj_movto_item TEXT, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Projeto Equipamento Seccionador';
CREATE TABLE IF NOT EXISTS prj_eq_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, id_prj INT, sg_prj VARCHAR(100), ds_prj TEXT, id_eq_transformador INT, id_tipo_prj_movto_item INT, ds_tipo_prj_movto_item TEXT, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Projeto Equipamento Transformador';
CREATE TABLE IF NOT EXISTS prj_ponto_notavel (
  id INT AUTO_INCREMENT PRIMARY KEY, sg_prj VARCHAR(100), ds_prj TEXT, id_tipo_prj_movto_item INT, ds_tipo_prj_movto_item TEXT, id_ponto_notavel INT, id_prj INT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Projeto Ponto Notável';
CREATE TABLE IF NOT EXISTS prj_segmento_baixa_tensao (
  id INT AUTO_INCREMENT PRIMARY KEY, sg_prj VARCHAR(100), ds_prj TEXT, id_tipo_prj_movto_item INT, ds_tipo_prj_movto_item TEXT, id_prj INT, id_segmento_baixa_tensao INT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Projeto Segmento Baixa Tensão';
CREATE TABLE IF NOT EXISTS prj_segmento_media_tensao (
  id INT AUTO_INCREMENT PRIMARY KEY, sg_prj VARCHAR(100), ds_prj TEXT, id_tipo_prj_movto_item INT, ds_tipo_prj_movto_item TEXT, id_prj INT, id_segmento_media_tensao INT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Projeto Segmento Média Tensão';
CREATE TABLE IF NOT EXISTS prj_situacao (
  id INT AUTO_INCREMENT PRIMARY KEY, id_prj INT, id_situacao_projeto INT, dt_situacao DATETIME, observacao TEXT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Situações do Projeto';
CREATE TABLE IF NOT EXISTS projeto (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Projeto';
CREATE TABLE IF NOT EXISTS projeto_est (
  id INT AUTO_INCREMENT PRIMARY KEY, ds_pn_estruturas TEXT, id_pn_estruturas INT, id_projeto INT, observacao TEXT,
  qt_add_item INT, qt_del_item INT, qt_sub_item INT, sg_pn_estruturas VARCHAR(100), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro Projeto: Conclusão das Estruturas';
CREATE TABLE IF NOT EXISTS projeto_itc (
  id INT AUTO_INCREMENT PRIMARY KEY, id_projeto INT, id_tipo_item_projeto INT, sg_tipo_item_projeto VARCHAR(100),
  ds_tipo_item_projeto TEXT, observacao TEXT, qt_add_item INT, qt_del_item INT, qt_sub_item INT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro Projeto: Conclusão dos Itens';
CREATE TABLE IF NOT EXISTS projeto_ite (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Projeto Itens';
CREATE TABLE IF NOT EXISTS proprietario (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Proprietário';
CREATE TABLE IF NOT EXISTS ramal_ligacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, dt_instalacao DATETIME, f_nox DOUBLE,
  f_noy DOUBLE, id_alimentador INT, sg_alimentador VARCHAR(100), ds_alimentador TEXT, id_antigo BIGINT,
  id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100), ds_conjunto_eletrico TEXT, id_distribuidora INT,
  sg_distribuidora VARCHAR(100), ds_distribuidora TEXT, id_ponto_notavel_1 INT, sg_ponto_notavel_1 VARCHAR(100),
  ds_ponto_notavel_1 TEXT, id_ponto_notavel_2 INT, sg_ponto_notavel_2 VARCHAR(100), ds_ponto_notavel_2 TEXT,
  id_proprietario INT, sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100),
  ds_regiao TEXT, id_segmento INT, sg_segmento VARCHAR(100), ds_segmento TEXT, id_segmento_condutor INT,
  sg_segmento_condutor VARCHAR(100), ds_segmento_condutor TEXT, id_situacao_ramal_ligacao INT,
  sg_situacao_ramal_ligacao VARCHAR(100), ds_situacao_ramal_ligacao TEXT, id_subestacao INT,
  sg_subestacao VARCHAR(100), ds_subestacao TEXT, id_tipo_fase_conexao INT, sg_tipo_fase_conexao VARCHAR(100),
  ds_tipo_fase_conexao TEXT, id_tipo_fases_polos INT, sg_tipo_fases_polos VARCHAR(100), ds_tipo_fases_polos TEXT,
  id_tipo_instalacao INT, sg_tipo_instalacao VARCHAR(100), ds_tipo_instalacao TEXT, id_un_transformador INT,
  ds_un_transformador TEXT, in_un_transformador TEXT, posicao_1 INT, qt_fases INT, qt_fios INT, s_nox DOUBLE,
  s_noy DOUBLE, vl_comprimento DECIMAL(15,4), a1_fase DECIMAL(15,4), a1_neutro DECIMAL(15,4), a2_fase DECIMAL(15,4),
  a2_neutro DECIMAL(15,4), a3_fase DECIMAL(15,4), a3_neutro DECIMAL(15,4), a4_fase DECIMAL(15,4),
  a4_neutro DECIMAL(15,4), a5_fase DECIMAL(15,4), a5_neutro DECIMAL(15,4), a6_fase DECIMAL(15,4),
  a6_neutro DECIMAL(15,4), cm_fase VARCHAR(100), cm_neutro VARCHAR(100), distancia DECIMAL(15,4), ds_a1_fase TEXT,
  ds_a1_neutro TEXT, ds_a2_fase TEXT, ds_a2_neutro TEXT, ds_a3_fase TEXT, ds_a3_neutro TEXT, ds_a4_fase TEXT,
  ds_a4_neutro TEXT, ds_a5_fase TEXT, ds_a5_neutro TEXT, ds_a6_fase TEXT, ds_a6_neutro TEXT, ds_cm_fase TEXT,
  ds_cm_neutro TEXT, ds_sc TEXT, ds_ti TEXT, ds_tuc_fase TEXT, ds_tuc_neutro TEXT, ds_uar TEXT,
  dt_desativacao DATETIME, dt_imobilizacao DATETIME, dt_retirado DATETIME, id_condutor_bitola_fase_1 INT,
  sg_condutor_bitola_fase_1 VARCHAR(100), ds_condutor_bitola_fase_1 TEXT, id_condutor_bitola_fase_2 INT,
  sg_condutor_bitola_fase_2 VARCHAR(100), ds_condutor_bitola_fase_2 TEXT, id_condutor_bitola_fase_3 INT,
  sg_condutor_bitola_fase_3 VARCHAR(100), ds_condutor_bitola_fase_3 TEXT, id_condutor_bitola_neutro INT,
  sg_condutor_bitola_neutro VARCHAR(100), ds_condutor_bitola_neutro TEXT, id_condutor_isolacao_fase_1 INT,
  sg_condutor_isolacao_fase_1 VARCHAR(100), ds_condutor_isolacao_fase_1 TEXT, id_condutor_isolacao_fase_2 INT,
  sg_condutor_isolacao_fase_2 VARCHAR(100), ds_condutor_isolacao_fase_2 TEXT, id_condutor_isolacao_fase_3 INT,
  sg_condutor_isolacao_fase_3 VARCHAR(100), ds_condutor_isolacao_fase_3 TEXT, id_condutor_isolacao_neutro INT,
  sg_condutor_isolacao_neutro VARCHAR(100), ds_condutor_isolacao_neutro TEXT, id_condutor_material_fase_1 INT,
  sg_condutor_material_fase_1 VARCHAR(100), ds_condutor_material_fase_1 TEXT, id_condutor_material_fase_2 INT,
  sg_condutor_material_fase_2 VARCHAR(100), ds_condutor_material_fase_2 TEXT, id_condutor_material_fase_3 INT,
  sg_condutor_material_fase_3 VARCHAR(100), ds_condutor_material_fase_3 TEXT, id_condutor_material_neutro INT,
  sg_condutor_material_neutro VARCHAR(100), ds_condutor_material_neutro TEXT, id_material_almox_fase INT,
  ds_material_almox_fase TEXT, id_material_almox_neutro INT, ds_material_almox_neutro TEXT,
  id_tipo_classe_tensao INT, ds_tipo_classe_tensao TEXT, vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_condutor INT,
  sg_tipo_condutor VARCHAR(100), ds_tipo_condutor TEXT, odi VARCHAR(100), posicao_2 INT, sc VARCHAR(100),
  ti VARCHAR(100), tuc_fase VARCHAR(100), tuc_neutro VARCHAR(100), uar VARCHAR(100),
  vl_corrente_maxima DECIMAL(15,4), vl_corrente_nominal DECIMAL(15,4), vl_fator_conversao_fase DECIMAL(15,4),
  vl_fator_conversao_neutro DECIMAL(15,4), vl_r0 DECIMAL(15,4), vl_r1 DECIMAL(15,4), vl_rn DECIMAL(15,4),
  vl_total_comprimento DECIMAL(15,4), vl_total_kg_fase DECIMAL(15,4), vl_total_kg_neutro DECIMAL(15,4),
  vl_tracao_projeto_fase DECIMAL(15,4), vl_tracao_projeto_neutro DECIMAL(15,4), vl_x0 DECIMAL(15,4),
  vl_x1 DECIMAL(15,4), vl_xn DECIMAL(15,4), vl_comprimento_extra DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro do Ramal de Ligação';
CREATE TABLE IF NOT EXISTS ramal_ligacao_antigo (
  id INT AUTO_INCREMENT PRIMARY KEY, id_antigo BIGINT, id_falcon INT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Ramal Ligação Antigo';
CREATE TABLE IF NOT EXISTS ramal_ligacao_dlo (
  id INT PRIMARY KEY, id_ponto_notavel_1 INT, posicao_1 INT, id_distribuidora INT, id_conjunto_eletrico INT,
  id_subestacao INT, id_alimentador INT, id_un_transformador INT, id_proprietario INT, id_regiao INT,
  FOREIGN KEY (id) REFERENCES ramal_ligacao (id) ON DELETE CASCADE
) COMMENT='Ramal de Ligação - Localização';
CREATE TABLE IF NOT EXISTS ramal_ligacao_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, analise_laudo TEXT, analise_requisicao TEXT, class_comercial TEXT,
  conta VARCHAR(100), data_apontamento_laudo_almox DATETIME, data_laudo_almox DATETIME,
  data_requisicao_almox DATETIME, data_saida_almox DATETIME, desativa TINYINT(1) DEFAULT 0, dt_inicio DATETIME,
  dt_instalacao DATETIME, dt_instalacao_old DATETIME, dt_instalacao_new DATETIME, dt_retirada DATETIME,
  dt_retirado_old DATETIME, dt_retirado_new DATETIME, dt_termino DATETIME, id_laudo_almox INT, ds_laudo_almox TEXT,
  id_material_almox_fase_old INT, ds_material_almox_fase_old TEXT, id_material_almox_fase_new INT,
  ds_material_almox_fase_new TEXT, id_material_almox_neutro_old INT, ds_material_almox_neutro_old TEXT,
  id_material_almox_neutro_new INT, ds_material_almox_neutro_new TEXT, id_ordem_laudo_almox INT,
  id_ordem_saida_almox INT, id_os_comercial INT, id_pat INT, ds_pat TEXT, id_pat_det_old INT, id_pat_det_new INT,
  id_ramal_ligacao_old INT, sg_ramal_ligacao_old VARCHAR(100), ds_ramal_ligacao_old TEXT, id_ramal_ligacao_new INT,
  sg_ramal_ligacao_new VARCHAR(100), ds_ramal_ligacao_new TEXT, id_regiao_old INT, sg_regiao_old VARCHAR(100),
  ds_regiao_old TEXT, id_regiao_new INT, sg_regiao_new VARCHAR(100), ds_regiao_new TEXT, id_saida_almox INT,
  ds_saida_almox TEXT, id_segmento_condutor_old INT, sg_segmento_condutor_old VARCHAR(100),
  ds_segmento_condutor_old TEXT, id_segmento_condutor_new INT, sg_segmento_condutor_new VARCHAR(100),
  ds_segmento_condutor_new TEXT, id_situacao_ramal_ligacao_old INT, sg_situacao_ramal_ligacao_old VARCHAR(100),
  ds_situacao_ramal_ligacao_old TEXT, id_situacao_ramal_ligacao_new INT, sg_situacao_ramal_ligacao_new VARCHAR(100),
  ds_situacao_ramal_ligacao_new TEXT, id_sub_os_comercial INT, id_tipo_motivo_movimento INT,
  sg_tipo_motivo_movimento VARCHAR(100), ds_tipo_motivo_movimento TEXT, id_tipo_padrao_medicao INT,
  sg_tipo_padrao_medicao VARCHAR(100), ds_tipo_padrao_medicao TEXT, id_un_consumidor INT, ds_un_consumidor TEXT,
  livro INT, observacao TEXT, ordem_laudo_almox INT, ordem_saida_almox INT, parecer TEXT,
  pat_det_cod_ordem_bd_vida_old VARCHAR(100), pat_det_cod_ordem_bd_vida_new VARCHAR(100),
  pat_det_modelo_ordem_bd_vida_old VARCHAR(100), pat_det_modelo_ordem_bd_vida_new VARCHAR(100),
  pat_det_sub_ordem_bd_vida_old VARCHAR(100), pat_det_sub_ordem_bd_vida_new VARCHAR(100), qt_fases_old INT,
  qt_fases_new INT, qt_fios_old INT, qt_fios_new INT, qtd_uc_old INT, qtd_uc_new INT, sequencia_os INT,
  sub_ordem_laudo_almox INT, sub_ordem_saida_almox INT, tipo_ordem_laudo_almox VARCHAR(100),
  tipo_ordem_saida_almox VARCHAR(100), vl_comprimento_old DECIMAL(15,4), vl_comprimento_new DECIMAL(15,4),
  vl_total_comprimento_old DECIMAL(15,4), vl_total_comprimento_new DECIMAL(15,4), vl_total_kg_fase_old DECIMAL(15,4),
  vl_total_kg_fase_new DECIMAL(15,4), vl_total_kg_neutro_old DECIMAL(15,4), vl_total_kg_neutro_new DECIMAL(15,4),
  zona INT, id_ramal_ligacao INT, id_situacao_ramal_ligacao INT, id_parent INT, id_tipo_eq_movimento INT,
  id_tipo_situacao_dmv INT, dt_movimento DATETIME, dt_retirado DATETIME, id_regiao INT, id_seq_fatd INT,
  id_os_fatd INT, id_sub_os_fatd INT, id_pat_det INT, modelo VARCHAR(100), ordem VARCHAR(100),
  sub_ordem VARCHAR(100), pat_det_modelo_ordem_bd_vida VARCHAR(100), pat_det_cod_ordem_bd_vida VARCHAR(100),
  pat_det_sub_ordem_bd_vida VARCHAR(100), zlc VARCHAR(100), id_segmento_condutor INT, qt_fases INT, qt_fios INT,
  qtd_uc INT, vl_comprimento DECIMAL(15,4), vl_total_comprimento DECIMAL(15,4), vl_total_kg_fase DECIMAL(15,4),
  vl_total_kg_neutro DECIMAL(15,4), id_material_almox INT, id_material_almox_fase INT, id_material_almox_neutro INT,
  id_prj INT, id_laudo INT DEFAULT 0, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Movimento do Ramal de Ligação';
CREATE TABLE IF NOT EXISTS ramal_ligacao_eq_medidor_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, analise_laudo TEXT, analise_requisicao TEXT, class_comercial TEXT,
  class_comercial_sub TEXT, conta VARCHAR(100), dt_conexao DATETIME, dt_desativacao DATETIME,
  dt_desligamento DATETIME, dt_inicio DATETIME, dt_movimento DATETIME, dt_termino DATETIME,
  eq_medidor TINYINT(1) DEFAULT 0, eq_medidor_data_apontamento_laudo_almox DATETIME,
  eq_medidor_data_laudo_almox DATETIME, eq_medidor_data_requisicao_almox DATETIME,
  eq_medidor_data_saida_almox DATETIME, eq_medidor_ds_laudo_almox TEXT, eq_medidor_ds_saida_almox TEXT,
  eq_medidor_dt_instalacao DATETIME, eq_medidor_dt_retirado DATETIME, eq_medidor_id_laudo_almox INT,
  eq_medidor_id_ordem_laudo_almox INT, eq_medidor_id_ordem_saida_almox INT, eq_medidor_id_saida_almox INT,
  eq_medidor_ordem_laudo_almox INT, eq_medidor_ordem_saida_almox INT, eq_medidor_sub_ordem_laudo_almox INT,
  eq_medidor_sub_ordem_saida_almox INT, eq_medidor_tipo_ordem_laudo_almox VARCHAR(100),
  eq_medidor_tipo_ordem_saida_almox VARCHAR(100), id_eq_medidor INT, sg_eq_medidor VARCHAR(100), ds_eq_medidor TEXT,
  id_grandeza_medida_eq_medidor INT, sg_grandeza_medida_eq_medidor VARCHAR(100), ds_grandeza_medida_eq_medidor TEXT,
  id_material_almox INT, ds_material_almox TEXT, id_material_almox_fase INT, ds_material_almox_fase TEXT,
  id_material_almox_neutro INT, ds_material_almox_neutro TEXT, id_os_comercial INT, id_pat INT, ds_pat TEXT,
  id_pat_det_old INT, id_pat_det_new INT, id_posicao_un_consumidor INT, sg_posicao_un_consumidor VARCHAR(100),
  ds_posicao_un_consumidor TEXT, id_proprietario INT, sg_proprietario VARCHAR(100), ds_proprietario TEXT,
  id_ramal_ligacao INT, sg_ramal_ligacao VARCHAR(100), ds_ramal_ligacao TEXT, id_regiao INT, sg_regiao VARCHAR(100),
  ds_regiao TEXT, id_segmento_condutor INT, sg_segmento_condutor VARCHAR(100), ds_segmento_condutor TEXT,
  id_situacao_eq_medidor INT, sg_situacao_eq_medidor VARCHAR(100), ds_situacao_eq_medidor TEXT,
  id_situacao_ramal_ligacao INT, sg_situacao_ramal_ligacao VARCHAR(100), ds_situacao_ramal_ligacao TEXT,
  id_situacao_un_consumidor INT, sg_situacao_un_consumidor VARCHAR(100), ds_situacao_un_consumidor TEXT,
  id_sub_os_comercial INT, id_tipo_eq_medidor INT, sg_tipo_eq_medidor VARCHAR(100), ds_tipo_eq_medidor TEXT,
  id_tipo_fases_polos INT, sg_tipo_fases_polos VARCHAR(100), ds_tipo_fases_polos TEXT, id_tipo_motivo_movimento INT,
  sg_tipo_motivo_movimento VARCHAR(100), ds_tipo_motivo_movimento TEXT, id_tipo_padrao_medicao INT,
  sg_tipo_padrao_medicao VARCHAR(100), ds_tipo_padrao_medicao TEXT, id_un_consumidor INT, ds_un_consumidor TEXT,
  livro INT, observacao TEXT, pat_det_cod_ordem_bd_vida_old VARCHAR(100), pat_det_cod_ordem_bd_vida_new VARCHAR(100),
  pat_det_modelo_ordem_bd_vida_old VARCHAR(100), pat_det_modelo_ordem_bd_vida_new VARCHAR(100),
  pat_det_sub_ordem_bd_vida_old VARCHAR(100), pat_det_sub_ordem_bd_vida_new VARCHAR(100), qt_fases INT, qt_fios INT,
  qtd_uc INT, ramal_ligacao TINYINT(1) DEFAULT 0, ramal_ligacao_data_apontamento_laudo_almox DATETIME,
  ramal_ligacao_data_laudo_almox DATETIME, ramal_ligacao_data_requisicao_almox DATETIME,
  ramal_ligacao_data_saida_almox DATETIME, ramal_ligacao_ds_laudo_almox TEXT, ramal_ligacao_ds_saida_almox TEXT,
  ramal_ligacao_dt_instalacao DATETIME, ramal_ligacao_dt_retirado DATETIME, ramal_ligacao_id_laudo_almox INT,
  ramal_ligacao_id_ordem_laudo_almox INT, ramal_ligacao_id_ordem_saida_almox INT, ramal_ligacao_id_saida_almox INT,
  ramal_ligacao_laudo_total_metros DECIMAL(15,4), ramal_ligacao_laudo_total_quilos DECIMAL(15,4),
  ramal_ligacao_ordem_laudo_almox INT, ramal_ligacao_ordem_saida_almox INT,
  ramal_ligacao_saida_total_metros DECIMAL(15,4), ramal_ligacao_saida_total_quilos DECIMAL(15,4),
  ramal_ligacao_sub_ordem_laudo_almox INT, ramal_ligacao_sub_ordem_saida_almox INT,
  ramal_ligacao_tipo_ordem_laudo_almox VARCHAR(100), ramal_ligacao_tipo_ordem_saida_almox VARCHAR(100),
  sequencia_os INT, sequencia_sub_os INT, sucata_eq_medidor TINYINT(1) DEFAULT 0,
  sucata_ramal_ligacao TINYINT(1) DEFAULT 0, vl_comprimento DECIMAL(15,4), vl_total_comprimento DECIMAL(15,4),
  vl_total_kg_fase DECIMAL(15,4), vl_total_kg_neutro DECIMAL(15,4), zona INT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Movimento do Ramal de Ligação / Equipamento Medidor';
CREATE TABLE IF NOT EXISTS ramal_ligacao_laudo_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, id_laudo_almox INT, ds_laudo_almox TEXT, ds_prj TEXT, id_material_origem INT,
  id_parent INT, id_prj INT, sg_prj VARCHAR(100), vl_total_comprimento DECIMAL(15,4), vl_total_kg DECIMAL(15,4),
  id_ramal_ligacao_dmv INT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Ramal Ligação Laudo Movimento';
CREATE TABLE IF NOT EXISTS ramal_ligacao_pat (
  id INT PRIMARY KEY, a1_fase DECIMAL(15,4), a1_neutro DECIMAL(15,4), a2_fase DECIMAL(15,4), a2_neutro DECIMAL(15,4),
  a3_fase DECIMAL(15,4), a3_neutro DECIMAL(15,4), a4_fase DECIMAL(15,4), a4_neutro DECIMAL(15,4),
  a5_fase DECIMAL(15,4), a5_neutro DECIMAL(15,4), a6_fase DECIMAL(15,4), a6_neutro DECIMAL(15,4),
  cm_fase VARCHAR(100), cm_neutro VARCHAR(100), ds_a1_fase TEXT, ds_a1_neutro TEXT, ds_a2_fase TEXT,
  ds_a2_neutro TEXT, ds_a3_fase TEXT, ds_a3_neutro TEXT, ds_a4_fase TEXT, ds_a4_neutro TEXT, ds_a5_fase TEXT,
  ds_a5_neutro TEXT, ds_a6_fase TEXT, ds_a6_neutro TEXT, ds_cm_fase TEXT, ds_cm_neutro TEXT, ds_sc TEXT, ds_ti TEXT,
  ds_tuc_fase TEXT, ds_tuc_neutro TEXT, ds_uar TEXT, dt_desativacao DATETIME, dt_imobilizacao DATETIME,
  odi VARCHAR(100), sc VARCHAR(100), ti VARCHAR(100), tuc_fase VARCHAR(100), tuc_neutro VARCHAR(100),
  uar VARCHAR(100)
) COMMENT='Cadastro do Ramal de Ligação - Dados Patrimoniais';
CREATE TABLE IF NOT EXISTS ramal_ligacao_saida_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, id_saida_almox INT, ds_prj TEXT, ds_saida_almox TEXT, id_material INT,
  id_parent INT, id_prj INT, sg_prj VARCHAR(100), vl_total_comprimento DECIMAL(15,4), vl_total_kg DECIMAL(15,4),
  id_ramal_ligacao_dmv INT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Ramal Ligação Saida Movimento';
CREATE TABLE IF NOT EXISTS regiao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Região';
CREATE TABLE IF NOT EXISTS relacao_corrente (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, valor_a DECIMAL(15,4), valor_b DECIMAL(15,4),
  valor_c DECIMAL(15,4), valor_d DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Relação de Corrente';
CREATE TABLE IF NOT EXISTS relacao_potencia (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, valor_a DECIMAL(15,4), valor_b DECIMAL(15,4),
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Relação de Potência';
CREATE TABLE IF NOT EXISTS relacao_transformacao (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, valor_a DECIMAL(15,4), valor_b DECIMAL(15,4),
  valor_c DECIMAL(15,4), valor_d DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Relação de Transformação';
CREATE TABLE IF NOT EXISTS reles (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, arquivo_simbologia TEXT, d_angulo DOUBLE,
  d_nox DOUBLE, d_noy DOUBLE, dt_instalacao DATETIME, dt_retirado DATETIME, f_nox DOUBLE, f_noy DOUBLE,
  id_antigo BIGINT, id_ponto_notavel INT, sg_ponto_notavel VARCHAR(100), ds_ponto_notavel TEXT,
  id_tipo_controle_rele INT, sg_tipo_controle_rele VARCHAR(100), ds_tipo_controle_rele TEXT,
  id_tipo_fase_conexao INT, sg_tipo_fase_conexao VARCHAR(100), ds_tipo_fase_conexao TEXT, id_tipo_potencia_rele INT,
  ds_tipo_potencia_rele TEXT, vl_tipo_potencia_rele DECIMAL(15,4), id_tipo_rele INT, sg_tipo_rele VARCHAR(100),
  ds_tipo_rele TEXT, posicao INT, texto TEXT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255),
  data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Relés';
CREATE TABLE IF NOT EXISTS rule_region_type_install (
  id INT AUTO_INCREMENT PRIMARY KEY, id_region INT, id_type_install INT, table_name_owner VARCHAR(100),
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Tipo de Instalação Padrão por Tabela e Região';
CREATE TABLE IF NOT EXISTS segmento_baixa_tensao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, dt_instalacao DATETIME,
  energizada TINYINT(1) DEFAULT 0, espacador TINYINT(1) DEFAULT 0, f_nox DOUBLE, f_noy DOUBLE, id_alimentador INT,
  sg_alimentador VARCHAR(100), ds_alimentador TEXT, id_antigo BIGINT, id_antigo_tipo_condutor VARCHAR(100),
  id_antigo_un_transformador VARCHAR(100), id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100),
  ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100), ds_distribuidora TEXT,
  id_ponto_notavel_1 INT, sg_ponto_notavel_1 VARCHAR(100), ds_ponto_notavel_1 TEXT, id_ponto_notavel_2 INT,
  sg_ponto_notavel_2 VARCHAR(100), ds_ponto_notavel_2 TEXT, id_proprietario INT, sg_proprietario VARCHAR(100),
  ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT, id_segmento INT,
  sg_segmento VARCHAR(100), ds_segmento TEXT, id_segmento_condutor INT, sg_segmento_condutor VARCHAR(100),
  ds_segmento_condutor TEXT, id_situacao_segmento_baixa_tensao INT, sg_situacao_segmento_baixa_tensao VARCHAR(100),
  ds_situacao_segmento_baixa_tensao TEXT, id_subestacao INT, sg_subestacao VARCHAR(100), ds_subestacao TEXT,
  id_tipo_fase_conexao INT, sg_tipo_fase_conexao VARCHAR(100), ds_tipo_fase_conexao TEXT, id_tipo_fases_polos INT,
  sg_tipo_fases_polos VARCHAR(100), ds_tipo_fases_polos TEXT, id_tipo_instalacao INT,
  sg_tipo_instalacao VARCHAR(100), ds_tipo_instalacao TEXT, id_tipo_jumper INT, sg_tipo_jumper VARCHAR(100),
  ds_tipo_jumper TEXT, id_tipo_jumper_segmento INT, sg_tipo_jumper_segmento VARCHAR(100),
  ds_tipo_jumper_segmento TEXT, id_tipo_natureza INT, sg_tipo_natureza VARCHAR(100), ds_tipo_natureza TEXT,
  id_tipo_natureza_segmento INT, sg_tipo_natureza_segmento VARCHAR(100), ds_tipo_natureza_segmento TEXT,
  id_tipo_trecho_segmento INT, sg_tipo_trecho_segmento VARCHAR(100), ds_tipo_trecho_segmento TEXT,
  id_un_transformador INT, ds_un_transformador TEXT, in_un_transformador TEXT, nivel INT, nivel_poste INT,
  nr_barra INT, posicao_1 INT, qt_fases INT, qt_fios INT, s_nox DOUBLE, s_noy DOUBLE, texto TEXT,
  vl_comprimento DECIMAL(15,4), vl_comprimento_extra DECIMAL(15,4), x1 VARCHAR(1), x2 VARCHAR(1),
  x3 VARCHAR(1), a1_fase DECIMAL(15,4), a1_neutro DECIMAL(15,4), a2_fase DECIMAL(15,4), a2_neutro DECIMAL(15,4),
  a3_fase DECIMAL(15,4), a3_neutro DECIMAL(15,4), a4_fase DECIMAL(15,4), a4_neutro DECIMAL(15,4),
  a5_fase DECIMAL(15,4), a5_neutro DECIMAL(15,4), a6_fase DECIMAL(15,4), a6_neutro DECIMAL(15,4),
  cm_fase VARCHAR(100), cm_neutro VARCHAR(100), distancia DECIMAL(15,4), ds_a1_fase TEXT, ds_a1_neutro TEXT,
  ds_a2_fase TEXT, ds_a2_neutro TEXT, ds_a3_fase TEXT, ds_a3_neutro TEXT, ds_a4_fase TEXT, ds_a4_neutro TEXT,
  ds_a5_fase TEXT, ds_a5_neutro TEXT, ds_a6_fase TEXT, ds_a6_neutro TEXT, ds_cm_fase TEXT, ds_cm_neutro TEXT,
  ds_sc TEXT, ds_ti TEXT, ds_tuc_fase TEXT, ds_tuc_neutro TEXT, ds_uar TEXT, dt_alteracao DATETIME,
  dt_desativacao DATETIME, dt_imobilizacao DATETIME, dt_retirado DATETIME, id_condutor_bitola_fase_1 INT,
  sg_condutor_bitola_fase_1 VARCHAR(100), ds_condutor_bitola_fase_1 TEXT, id_condutor_bitola_fase_2 INT,
  sg_condutor_bitola_fase_2 VARCHAR(100), ds_condutor_bitola_fase_2 TEXT, id_condutor_bitola_fase_3 INT,
  sg_condutor_bitola_fase_3 VARCHAR(100), ds_condutor_bitola_fase_3 TEXT, id_condutor_bitola_neutro INT,
  sg_condutor_bitola_neutro VARCHAR(100), ds_condutor_bitola_neutro TEXT, id_condutor_isolacao_fase_1 INT,
  sg_condutor_isolacao_fase_1 VARCHAR(100), ds_condutor_isolacao_fase_1 TEXT, id_condutor_isolacao_fase_2 INT,
  sg_condutor_isolacao_fase_2 VARCHAR(100), ds_condutor_isolacao_fase_2 TEXT, id_condutor_isolacao_fase_3 INT,
  sg_condutor_isolacao_fase_3 VARCHAR(100), ds_condutor_isolacao_fase_3 TEXT, id_condutor_isolacao_neutro INT,
  sg_condutor_isolacao_neutro VARCHAR(100), ds_condutor_isolacao_neutro TEXT, id_condutor_material_fase_1 INT,
  sg_condutor_material_fase_1 VARCHAR(100), ds_condutor_material_fase_1 TEXT, id_condutor_material_fase_2 INT,
  sg_condutor_material_fase_2 VARCHAR(100), ds_condutor_material_fase_2 TEXT, id_condutor_material_fase_3 INT,
  sg_condutor_material_fase_3 VARCHAR(100), ds_condutor_material_fase_3 TEXT, id_condutor_material_neutro INT,
  sg_condutor_material_neutro VARCHAR(100), ds_condutor_material_neutro TEXT, id_material_almox_fase INT,
  ds_material_almox_fase TEXT, id_material_almox_neutro INT, ds_material_almox_neutro TEXT,
  id_tipo_classe_tensao INT, ds_tipo_classe_tensao TEXT, vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_condutor INT,
  sg_tipo_condutor VARCHAR(100), ds_tipo_condutor TEXT, id_un_seccionador INT, ds_un_seccionador TEXT,
  in_un_seccionador TEXT, odi VARCHAR(100), posicao_2 INT, sc VARCHAR(100), ti VARCHAR(100), tuc_fase VARCHAR(100),
  tuc_neutro VARCHAR(100), uar VARCHAR(100), vl_corrente_maxima DECIMAL(15,4), vl_corrente_nominal DECIMAL(15,4),
  vl_fator_conversao_fase DECIMAL(15,4), vl_fator_conversao_neutro DECIMAL(15,4), vl_r0 DECIMAL(15,4),
  vl_r1 DECIMAL(15,4), vl_rn DECIMAL(15,4), vl_total_comprimento DECIMAL(15,4), vl_total_kg_fase DECIMAL(15,4),
  vl_total_kg_neutro DECIMAL(15,4), vl_tracao_projeto_fase DECIMAL(15,4), vl_tracao_projeto_neutro DECIMAL(15,4),
  vl_x0 DECIMAL(15,4), vl_x1 DECIMAL(15,4), vl_xn DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro de Segmento de Baixa Tensão';
CREATE TABLE IF NOT EXISTS segmento_baixa_tensao_dlo (
  id INT PRIMARY KEY, id_alimentador INT, id_conjunto_eletrico INT, id_distribuidora INT, id_ponto_notavel_1 INT,
  id_ponto_notavel_2 INT, id_proprietario INT, id_regiao INT, id_subestacao INT, id_un_transformador INT,
  posicao_1 INT, posicao_2 INT,
  FOREIGN KEY (id) REFERENCES segmento_baixa_tensao (id) ON DELETE CASCADE
) COMMENT='Cadastro de Segmento de Baixa Tensão - Dados de Localização';
CREATE TABLE IF NOT EXISTS segmento_baixa_tensao_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, analise_laudo TEXT, analise_requisicao TEXT, class_comercial TEXT,
  data_apontamento_laudo_almox DATETIME, data_laudo_almox DATETIME, data_requisicao_almox DATETIME,
  data_saida_almox DATETIME, desativa TINYINT(1) DEFAULT 0, dt_inicio DATETIME, dt_instalacao DATETIME,
  dt_instalacao_old DATETIME, dt_instalacao_new DATETIME, dt_retirada DATETIME, dt_retirado_old DATETIME,
  dt_retirado_new DATETIME, dt_termino DATETIME, id_laudo_almox INT, ds_laudo_almox TEXT,
  id_material_almox_fase_old INT, ds_material_almox_fase_old TEXT, id_material_almox_fase_new INT,
  ds_material_almox_fase_new TEXT, id_material_almox_neutro_old INT, ds_material_almox_neutro_old TEXT,
  id_material_almox_neutro_new INT, ds_material_almox_neutro_new TEXT, id_ordem_laudo_almox INT,
  id_ordem_saida_almox INT, id_os_comercial INT, id_pat INT, ds_pat TEXT, id_pat_det_old INT, id_pat_det_new INT,
  id_regiao_old INT, sg_regiao_old VARCHAR(100), ds_regiao_old TEXT, id_regiao_new INT, sg_regiao_new VARCHAR(100),
  ds_regiao_new TEXT, id_saida_almox INT, ds_saida_almox TEXT, id_segmento_baixa_tensao_old INT,
  sg_segmento_baixa_tensao_old VARCHAR(100), ds_segmento_baixa_tensao_old TEXT, id_segmento_baixa_tensao_new INT,
  sg_segmento_baixa_tensao_new VARCHAR(100), ds_segmento_baixa_tensao_new TEXT, id_segmento_condutor_old INT,
  sg_segmento_condutor_old VARCHAR(100), ds_segmento_condutor_old TEXT, id_segmento_condutor_new INT,
  sg_segmento_condutor_new VARCHAR(100), ds_segmento_condutor_new TEXT, id_situacao_segmento_baixa_tensao_old INT,
  sg_situacao_segmento_baixa_tensao_old VARCHAR(100), ds_situacao_segmento_baixa_tensao_old TEXT,
  id_situacao_segmento_baixa_tensao_new INT, sg_situacao_segmento_baixa_tensao_new VARCHAR(100),
  ds_situacao_segmento_baixa_tensao_new TEXT, id_sub_os_comercial INT, id_tipo_motivo_movimento INT,
  sg_tipo_motivo_movimento VARCHAR(100), ds_tipo_motivo_movimento TEXT, id_tipo_pnt_causas INT,
  sg_tipo_pnt_causas VARCHAR(100), ds_tipo_pnt_causas TEXT, id_tipo_pnt_mov_clas INT,
  sg_tipo_pnt_mov_clas VARCHAR(100), ds_tipo_pnt_mov_clas TEXT, id_tipo_pnt_movimento INT,
  sg_tipo_pnt_movimento VARCHAR(100), ds_tipo_pnt_movimento TEXT, observacao TEXT, ordem_laudo_almox INT,
  ordem_saida_almox INT, parecer TEXT, pat_det_cod_ordem_bd_vida_old VARCHAR(100),
  pat_det_cod_ordem_bd_vida_new VARCHAR(100), pat_det_modelo_ordem_bd_vida_old VARCHAR(100),
  pat_det_modelo_ordem_bd_vida_new VARCHAR(100), pat_det_sub_ordem_bd_vida_old VARCHAR(100),
  pat_det_sub_ordem_bd_vida_new VARCHAR(100), qt_fases_old INT, qt_fases_new INT, qt_fios_old INT, qt_fios_new INT,
  sequencia_os INT, status_os_comercial VARCHAR(100), status_sub_os_comercial VARCHAR(100),
  sub_ordem_laudo_almox INT, sub_ordem_saida_almox INT, tipo_ordem_laudo_almox VARCHAR(100),
  tipo_ordem_saida_almox VARCHAR(100), vl_comprimento_old DECIMAL(15,4), vl_comprimento_new DECIMAL(15,4),
  vl_fator_conversao_fase_old DECIMAL(15,4), vl_fator_conversao_fase_new DECIMAL(15,4),
  vl_fator_conversao_neutro_old DECIMAL(15,4), vl_fator_conversao_neutro_new DECIMAL(15,4),
  vl_total_comprimento_old DECIMAL(15,4), vl_total_comprimento_new DECIMAL(15,4), vl_total_kg_fase_old DECIMAL(15,4),
  vl_total_kg_fase_new DECIMAL(15,4), vl_total_kg_neutro_old DECIMAL(15,4), vl_total_kg_neutro_new DECIMAL(15,4),
  ctrl_par VARCHAR(100), ds_material_almox_fase TEXT, ds_material_almox_neutro TEXT, ds_prj TEXT, ds_regiao TEXT,
  ds_segmento_baixa_tensao TEXT, ds_segmento_condutor TEXT, ds_situacao_segmento_baixa_tensao TEXT,
  ds_tipo_eq_movimento TEXT, ds_tipo_situacao_dmv TEXT, dt_movimento DATETIME, dt_retirado DATETIME,
  id_laudo INT DEFAULT 0, id_material_almox_fase INT, id_material_almox_neutro INT, id_os_fatd INT, id_parent INT,
  id_pat_det INT, id_prj INT, id_regiao INT, id_segmento_baixa_tensao INT, id_segmento_condutor INT, id_seq_fatd INT,
  id_situacao_segmento_baixa_tensao INT, id_sub_os_fatd INT, id_tipo_eq_movimento INT, id_tipo_situacao_dmv INT,
  modelo VARCHAR(100), ordem VARCHAR(100), sg_prj VARCHAR(100), sg_regiao VARCHAR(100),
  sg_segmento_baixa_tensao VARCHAR(100), sg_segmento_condutor VARCHAR(100),
  sg_situacao_segmento_baixa_tensao VARCHAR(100), sg_tipo_eq_movimento VARCHAR(100),
  sg_tipo_situacao_dmv VARCHAR(100), sub_ordem VARCHAR(100), validacao TEXT, vl_comprimento DECIMAL(15,4),
  vl_comprimento_extra DECIMAL(15,4), vl_total_comprimento DECIMAL(15,4), vl_total_kg_fase DECIMAL(15,4),
  vl_total_kg_neutro DECIMAL(15,4), pat_det_modelo_ordem_bd_vida VARCHAR(100),
  pat_det_cod_ordem_bd_vida VARCHAR(100), pat_det_sub_ordem_bd_vida VARCHAR(100), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Movimento Segmento de Baixa Tensão';
CREATE TABLE IF NOT EXISTS segmento_baixa_tensao_laudo_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, id_laudo_almox INT, ds_laudo_almox TEXT, id_material_origem INT, id_parent INT,
  vl_total_comprimento DECIMAL(15,4), vl_total_kg DECIMAL(15,4), id_segmento_baixa_tensao_dmv INT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Segmento Baixa Tensão Laudo Movimento';
CREATE TABLE IF NOT EXISTS segmento_baixa_tensao_pat (
  id INT PRIMARY KEY, a1_fase DECIMAL(15,4), a1_neutro DECIMAL(15,4), a2_fase DECIMAL(15,4), a2_neutro DECIMAL(15,4),
  a3_fase DECIMAL(15,4), a3_neutro DECIMAL(15,4), a4_fase DECIMAL(15,4), a4_neutro DECIMAL(15,4),
  a5_fase DECIMAL(15,4), a5_neutro DECIMAL(15,4), a6_fase DECIMAL(15,4), a6_neutro DECIMAL(15,4),
  cm_fase VARCHAR(100), cm_neutro VARCHAR(100), ds_a1_fase TEXT, ds_a1_neutro TEXT, ds_a2_fase TEXT,
  ds_a2_neutro TEXT, ds_a3_fase TEXT, ds_a3_neutro TEXT, ds_a4_fase TEXT, ds_a4_neutro TEXT, ds_a5_fase TEXT,
  ds_a5_neutro TEXT, ds_a6_fase TEXT, ds_a6_neutro TEXT, ds_cm_fase TEXT, ds_cm_neutro TEXT, ds_sc TEXT, ds_ti TEXT,
  ds_tuc_fase TEXT, ds_tuc_neutro TEXT, ds_uar TEXT, dt_desativacao DATETIME, dt_imobilizacao DATETIME,
  odi VARCHAR(100), sc VARCHAR(100), ti VARCHAR(100), tuc_fase VARCHAR(100), tuc_neutro VARCHAR(100),
  uar VARCHAR(100)
) COMMENT='Cadastro de Segmento de Baixa Tensão - Dados Patrimoniais';
CREATE TABLE IF NOT EXISTS segmento_baixa_tensao_saida_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, id_saida_almox INT, ds_saida_almox TEXT, id_material INT, id_parent INT,
  vl_total_comprimento DECIMAL(15,4), vl_total_kg DECIMAL(15,4), id_segmento_baixa_tensao_dmv INT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Segmento Baixa Tensão Saida Movimento';
CREATE TABLE IF NOT EXISTS segmento_condutor (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_antigo BIGINT,
  id_antigo_sigla VARCHAR(100), id_bitola_fase_1 INT, id_bitola_fase_2 INT, id_bitola_fase_3 INT,
  id_bitola_neutro INT, id_condutor_bitola_fase_1 INT, sg_condutor_bitola_fase_1 VARCHAR(100),
  ds_condutor_bitola_fase_1 TEXT, id_condutor_bitola_fase_2 INT, sg_condutor_bitola_fase_2 VARCHAR(100),
  ds_condutor_bitola_fase_2 TEXT, id_condutor_bitola_fase_3 INT, sg_condutor_bitola_fase_3 VARCHAR(100),
  ds_condutor_bitola_fase_3 TEXT, id_condutor_bitola_neutro INT, sg_condutor_bitola_neutro VARCHAR(100),
  ds_condutor_bitola_neutro TEXT, id_condutor_formacao INT, sg_condutor_formacao VARCHAR(100),
  ds_condutor_formacao TEXT, id_condutor_geometria INT, sg_condutor_geometria VARCHAR(100),
  ds_condutor_geometria TEXT, id_condutor_isolacao_fase_1 INT, sg_condutor_isolacao_fase_1 VARCHAR(100),
  ds_condutor_isolacao_fase_1 TEXT, id_condutor_isolacao_fase_2 INT, sg_condutor_isolacao_fase_2 VARCHAR(100),
  ds_condutor_isolacao_fase_2 TEXT, id_condutor_isolacao_fase_3 INT, sg_condutor_isolacao_fase_3 VARCHAR(100),
  ds_condutor_isolacao_fase_3 TEXT, id_condutor_isolacao_neutro INT, sg_condutor_isolacao_neutro VARCHAR(100),
  ds_condutor_isolacao_neutro TEXT, id_condutor_material_fase_1 INT, sg_condutor_material_fase_1 VARCHAR(100),
  ds_condutor_material_fase_1 TEXT, id_condutor_material_fase_2 INT, sg_condutor_material_fase_2 VARCHAR(100),
  ds_condutor_material_fase_2 TEXT, id_condutor_material_fase_3 INT, sg_condutor_material_fase_3 VARCHAR(100),
  ds_condutor_material_fase_3 TEXT, id_condutor_material_neutro INT, sg_condutor_material_neutro VARCHAR(100),
  ds_condutor_material_neutro TEXT, id_formacao INT, sg_formacao VARCHAR(100), ds_formacao TEXT, id_geometria INT,
  sg_geometria VARCHAR(100), ds_geometria TEXT, id_isolacao_fase_1 INT, id_isolacao_fase_2 INT,
  id_isolacao_fase_3 INT, id_isolacao_neutro INT, id_material_almox_fase INT, ds_material_almox_fase TEXT,
  id_material_almox_neutro INT, ds_material_almox_neutro TEXT, id_material_fase_1 INT, id_material_fase_2 INT,
  id_material_fase_3 INT, id_material_neutro INT, id_tipo_classe_tensao INT, ds_tipo_classe_tensao TEXT,
  vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_condutor INT, sg_tipo_condutor VARCHAR(100), ds_tipo_condutor TEXT,
  neutro TINYINT(1) DEFAULT 0, qt_fases INT, qt_fios INT, vl_corrente_maxima DECIMAL(15,4),
  vl_corrente_nominal DECIMAL(15,4), vl_fator_conversao_fase DECIMAL(15,4), vl_fator_conversao_neutro DECIMAL(15,4),
  vl_r0 DECIMAL(15,4), vl_r1 DECIMAL(15,4), vl_rn DECIMAL(15,4), vl_tracao_projeto_fase DECIMAL(15,4),
  vl_tracao_projeto_neutro DECIMAL(15,4), vl_x0 DECIMAL(15,4), vl_x1 DECIMAL(15,4), vl_xn DECIMAL(15,4),
  a1_fase DECIMAL(15,4), a1_neutro DECIMAL(15,4), a2_fase DECIMAL(15,4), a2_neutro DECIMAL(15,4),
  a3_fase DECIMAL(15,4), a3_neutro DECIMAL(15,4), a4_fase DECIMAL(15,4), a4_neutro DECIMAL(15,4),
  a5_fase DECIMAL(15,4), a5_neutro DECIMAL(15,4), a6_fase DECIMAL(15,4), a6_neutro DECIMAL(15,4),
  cm_fase VARCHAR(100), cm_neutro VARCHAR(100), ds_a1_fase TEXT, ds_a1_neutro TEXT, ds_a2_fase TEXT,
  ds_a2_neutro TEXT, ds_a3_fase TEXT, ds_a3_neutro TEXT, ds_a4_fase TEXT, ds_a4_neutro TEXT, ds_a5_fase TEXT,
  ds_a5_neutro TEXT, ds_a6_fase TEXT, ds_a6_neutro TEXT, ds_cm_fase TEXT, ds_cm_neutro TEXT, ds_tuc_fase TEXT,
  ds_tuc_neutro TEXT, ds_uar TEXT, id_tipo_fases_polos INT, sg_tipo_fases_polos VARCHAR(100),
  ds_tipo_fases_polos TEXT, id_tipo_resistencia_regulatoria INT, sg_tipo_resistencia_regulatoria VARCHAR(100),
  ds_tipo_resistencia_regulatoria TEXT, tuc_fase VARCHAR(100), tuc_neutro VARCHAR(100), uar VARCHAR(100),
  sg_bitola_fase_1 VARCHAR(100), ds_bitola_fase_1 TEXT, sg_bitola_fase_2 VARCHAR(100), ds_bitola_fase_2 TEXT,
  sg_bitola_fase_3 VARCHAR(100), ds_bitola_fase_3 TEXT, sg_bitola_neutro VARCHAR(100), ds_bitola_neutro TEXT,
  sg_isolacao_fase_1 VARCHAR(100), ds_isolacao_fase_1 TEXT, sg_isolacao_fase_2 VARCHAR(100), ds_isolacao_fase_2 TEXT,
  sg_isolacao_fase_3 VARCHAR(100), ds_isolacao_fase_3 TEXT, sg_isolacao_neutro VARCHAR(100), ds_isolacao_neutro TEXT,
  sg_material_fase_1 VARCHAR(100), ds_material_fase_1 TEXT, sg_material_fase_2 VARCHAR(100), ds_material_fase_2 TEXT,
  sg_material_fase_3 VARCHAR(100), ds_material_fase_3 TEXT, sg_material_neutro VARCHAR(100), ds_material_neutro TEXT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro do Segmento do Condutor';
CREATE TABLE IF NOT EXISTS segmento_condutor_iso (
  id INT AUTO_INCREMENT PRIMARY KEY, id_tipo_classe_tensao INT, ds_tipo_classe_tensao TEXT,
  vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_composicao_isoladores INT, sg_tipo_composicao_isoladores VARCHAR(100),
  ds_tipo_composicao_isoladores TEXT, id_tipo_conjunto_isoladores INT, sg_tipo_conjunto_isoladores VARCHAR(100),
  ds_tipo_conjunto_isoladores TEXT, id_tipo_material_isoladores INT, sg_tipo_material_isoladores VARCHAR(100),
  ds_tipo_material_isoladores TEXT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Isolação do Segmento do Condutor';
CREATE TABLE IF NOT EXISTS segmento_condutor_pat (
  id INT PRIMARY KEY, a1_fase DECIMAL(15,4), a1_neutro DECIMAL(15,4), a2_fase DECIMAL(15,4), a2_neutro DECIMAL(15,4),
  a3_fase DECIMAL(15,4), a3_neutro DECIMAL(15,4), a4_fase DECIMAL(15,4), a4_neutro DECIMAL(15,4),
  a5_fase DECIMAL(15,4), a5_neutro DECIMAL(15,4), a6_fase DECIMAL(15,4), a6_neutro DECIMAL(15,4),
  cm_fase VARCHAR(100), cm_neutro VARCHAR(100), ds_a1_fase TEXT, ds_a1_neutro TEXT, ds_a2_fase TEXT,
  ds_a2_neutro TEXT, ds_a3_fase TEXT, ds_a3_neutro TEXT, ds_a4_fase TEXT, ds_a4_neutro TEXT, ds_a5_fase TEXT,
  ds_a5_neutro TEXT, ds_a6_fase TEXT, ds_a6_neutro TEXT, ds_cm_fase TEXT, ds_cm_neutro TEXT, ds_tuc_fase TEXT,
  ds_tuc_neutro TEXT, ds_uar TEXT, tuc_fase VARCHAR(100), tuc_neutro VARCHAR(100), uar VARCHAR(100)
) COMMENT='Cadastro do Segmento do Condutor - Dados Patrimoniais';
CREATE TABLE IF NOT EXISTS segmento_media_tensao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, arquivo_simbologia TEXT,
  dt_instalacao DATETIME, energizada TINYINT(1) DEFAULT 0, espacador TINYINT(1) DEFAULT 0, f_nox DOUBLE,
  f_noy DOUBLE, id_alimentador INT, sg_alimentador VARCHAR(100), ds_alimentador TEXT, id_antigo VARCHAR(100),
  id_antigo_tipo_condutor VARCHAR(100), id_antigo_un_seccionador VARCHAR(100), id_conjunto_eletrico INT,
  sg_conjunto_eletrico VARCHAR(100), ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100),
  ds_distribuidora TEXT, id_ponto_notavel_1 INT, sg_ponto_notavel_1 VARCHAR(100), ds_ponto_notavel_1 TEXT,
  id_ponto_notavel_2 INT, sg_ponto_notavel_2 VARCHAR(100), ds_ponto_notavel_2 TEXT, id_proprietario INT,
  sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT,
  id_segmento INT, sg_segmento VARCHAR(100), ds_segmento TEXT, id_segmento_condutor INT,
  sg_segmento_condutor VARCHAR(100), ds_segmento_condutor TEXT, id_subestacao INT, sg_subestacao VARCHAR(100),
  ds_subestacao TEXT, id_tipo_fase_conexao INT, sg_tipo_fase_conexao VARCHAR(100), ds_tipo_fase_conexao TEXT,
  id_tipo_fases_polos INT, sg_tipo_fases_polos VARCHAR(100), ds_tipo_fases_polos TEXT, id_tipo_instalacao INT,
  sg_tipo_instalacao VARCHAR(100), ds_tipo_instalacao TEXT, id_tipo_jumper INT, sg_tipo_jumper VARCHAR(100),
  ds_tipo_jumper TEXT, id_tipo_jumper_segmento INT, sg_tipo_jumper_segmento VARCHAR(100),
  ds_tipo_jumper_segmento TEXT, id_tipo_natureza INT, sg_tipo_natureza VARCHAR(100), ds_tipo_natureza TEXT,
  id_tipo_natureza_segmento INT, sg_tipo_natureza_segmento VARCHAR(100), ds_tipo_natureza_segmento TEXT,
  id_tipo_trecho INT, sg_tipo_trecho VARCHAR(100), ds_tipo_trecho TEXT, id_tipo_trecho_segmento INT,
  sg_tipo_trecho_segmento VARCHAR(100), ds_tipo_trecho_segmento TEXT, id_un_seccionador INT, ds_un_seccionador TEXT,
  in_un_seccionador TEXT, km_rede DECIMAL(15,4), nivel INT, nivel_poste INT, nr_barra INT, posicao_1 INT,
  qt_fases INT, qt_fios INT, s_nox DOUBLE, s_noy DOUBLE, texto TEXT, vl_comprimento DECIMAL(15,4),
  vl_comprimento_extra DECIMAL(15,4), x1 VARCHAR(1), x2 VARCHAR(1), x3 VARCHAR(1), a1_fase DECIMAL(15,4),
  a1_neutro DECIMAL(15,4), a2_fase DECIMAL(15,4), a2_neutro DECIMAL(15,4), a3_fase DECIMAL(15,4),
  a3_neutro DECIMAL(15,4), a4_fase DECIMAL(15,4), a4_neutro DECIMAL(15,4), a5_fase DECIMAL(15,4),
  a5_neutro DECIMAL(15,4), a6_fase DECIMAL(15,4), a6_neutro DECIMAL(15,4), cm_fase VARCHAR(100),
  cm_neutro VARCHAR(100), distancia DECIMAL(15,4), ds_a1_fase TEXT, ds_a1_neutro TEXT, ds_a2_fase TEXT,
  ds_a2_neutro TEXT, ds_a3_fase TEXT, ds_a3_neutro TEXT, ds_a4_fase TEXT, ds_a4_neutro TEXT, ds_a5_fase TEXT,
  ds_a5_neutro TEXT, ds_a6_fase TEXT, ds_a6_neutro TEXT, ds_cm_fase TEXT, ds_cm_neutro TEXT, ds_sc TEXT, ds_ti TEXT,
  ds_tuc_fase TEXT, ds_tuc_neutro TEXT, ds_uar TEXT, dt_alteracao DATETIME, dt_desativacao DATETIME,
  dt_imobilizacao DATETIME, dt_retirado DATETIME, id_condutor_bitola_fase_1 INT,
  sg_condutor_bitola_fase_1 VARCHAR(100), ds_condutor_bitola_fase_1 TEXT, id_condutor_bitola_fase_2 INT,
  sg_condutor_bitola_fase_2 VARCHAR(100), ds_condutor_bitola_fase_2 TEXT, id_condutor_bitola_fase_3 INT,
  sg_condutor_bitola_fase_3 VARCHAR(100), ds_condutor_bitola_fase_3 TEXT, id_condutor_bitola_neutro INT,
  sg_condutor_bitola_neutro VARCHAR(100), ds_condutor_bitola_neutro TEXT, id_condutor_isolacao_fase_1 INT,
  sg_condutor_isolacao_fase_1 VARCHAR(100), ds_condutor_isolacao_fase_1 TEXT, id_condutor_isolacao_fase_2 INT,
  sg_condutor_isolacao_fase_2 VARCHAR(100), ds_condutor_isolacao_fase_2 TEXT, id_condutor_isolacao_fase_3 INT,
  sg_condutor_isolacao_fase_3 VARCHAR(100), ds_condutor_isolacao_fase_3 TEXT, id_condutor_isolacao_neutro INT,
  sg_condutor_isolacao_neutro VARCHAR(100), ds_condutor_isolacao_neutro TEXT, id_condutor_material_fase_1 INT,
  sg_condutor_material_fase_1 VARCHAR(100), ds_condutor_material_fase_1 TEXT, id_condutor_material_fase_2 INT,
  sg_condutor_material_fase_2 VARCHAR(100), ds_condutor_material_fase_2 TEXT, id_condutor_material_fase_3 INT,
  sg_condutor_material_fase_3 VARCHAR(100), ds_condutor_material_fase_3 TEXT, id_condutor_material_neutro INT,
  sg_condutor_material_neutro VARCHAR(100), ds_condutor_material_neutro TEXT, id_material_almox_fase INT,
  ds_material_almox_fase TEXT, id_material_almox_neutro INT, ds_material_almox_neutro TEXT,
  id_situacao_segmento_media_tensao INT, sg_situacao_segmento_media_tensao VARCHAR(100),
  ds_situacao_segmento_media_tensao TEXT, id_tipo_classe_tensao INT, ds_tipo_classe_tensao TEXT,
  vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_condutor INT, sg_tipo_condutor VARCHAR(100), ds_tipo_condutor TEXT,
  odi VARCHAR(100), posicao_2 INT, sc VARCHAR(100), ti VARCHAR(100), tuc_fase VARCHAR(100), tuc_neutro VARCHAR(100),
  uar VARCHAR(100), vl_corrente_maxima DECIMAL(15,4), vl_corrente_nominal DECIMAL(15,4),
  vl_fator_conversao_fase DECIMAL(15,4), vl_fator_conversao_neutro DECIMAL(15,4), vl_r0 DECIMAL(15,4),
  vl_r1 DECIMAL(15,4), vl_rn DECIMAL(15,4), vl_total_comprimento DECIMAL(15,4), vl_total_kg_fase DECIMAL(15,4),
  vl_total_kg_neutro DECIMAL(15,4), vl_tracao_projeto_fase DECIMAL(15,4), vl_tracao_projeto_neutro DECIMAL(15,4),
  vl_x0 DECIMAL(15,4), vl_x1 DECIMAL(15,4), vl_xn DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro do Segmento de Média Tensão';
CREATE TABLE IF NOT EXISTS segmento_media_tensao_dlo (
  id INT PRIMARY KEY, id_alimentador INT, id_conjunto_eletrico INT, id_distribuidora INT, id_ponto_notavel_1 INT,
  id_ponto_notavel_2 INT, id_proprietario INT, id_regiao INT, id_subestacao INT, id_un_seccionador INT,
  posicao_1 INT, posicao_2 INT,
  FOREIGN KEY (id) REFERENCES segmento_media_tensao (id) ON DELETE CASCADE
) COMMENT='Cadastro do Segmento de Média Tensão - Dados de Localização';
CREATE TABLE IF NOT EXISTS segmento_media_tensao_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, analise_laudo TEXT, analise_requisicao TEXT, class_comercial TEXT,
  data_apontamento_laudo_almox DATETIME, data_laudo_almox DATETIME, data_requisicao_almox DATETIME,
  data_saida_almox DATETIME, desativa TINYINT(1) DEFAULT 0, dt_inicio DATETIME, dt_instalacao DATETIME,
  dt_instalacao_old DATETIME, dt_instalacao_new DATETIME, dt_retirada DATETIME, dt_retirado_old DATETIME,
  dt_retirado_new DATETIME, dt_termino DATETIME, id_laudo_almox INT, ds_laudo_almox TEXT,
  id_material_almox_fase_old INT, ds_material_almox_fase_old TEXT, id_material_almox_fase_new INT,
  ds_material_almox_fase_new TEXT, id_material_almox_neutro_old INT, ds_material_almox_neutro_old TEXT,
  id_material_almox_neutro_new INT, ds_material_almox_neutro_new TEXT, id_ordem_laudo_almox INT,
  id_ordem_saida_almox INT, id_os_comercial INT, id_pat INT, ds_pat TEXT, id_pat_det_old INT, id_pat_det_new INT,
  id_regiao_old INT, sg_regiao_old VARCHAR(100), ds_regiao_old TEXT, id_regiao_new INT, sg_regiao_new VARCHAR(100),
  ds_regiao_new TEXT, id_saida_almox INT, ds_saida_almox TEXT, id_segmento_condutor_old INT,
  sg_segmento_condutor_old VARCHAR(100), ds_segmento_condutor_old TEXT, id_segmento_condutor_new INT,
  sg_segmento_condutor_new VARCHAR(100), ds_segmento_condutor_new TEXT, id_segmento_media_tensao_old INT,
  sg_segmento_media_tensao_old VARCHAR(100), ds_segmento_media_tensao_old TEXT, id_segmento_media_tensao_new INT,
  sg_segmento_media_tensao_new VARCHAR(100), ds_segmento_media_tensao_new TEXT,
  id_situacao_segmento_media_tensao_old INT, sg_situacao_segmento_media_tensao_old VARCHAR(100),
  ds_situacao_segmento_media_tensao_old TEXT, id_situacao_segmento_media_tensao_new INT,
  sg_situacao_segmento_media_tensao_new VARCHAR(100), ds_situacao_segmento_media_tensao_new TEXT,
  id_sub_os_comercial INT, id_tipo_motivo_movimento INT, sg_tipo_motivo_movimento VARCHAR(100),
  ds_tipo_motivo_movimento TEXT, id_tipo_pnt_causas INT, sg_tipo_pnt_causas VARCHAR(100), ds_tipo_pnt_causas TEXT,
  id_tipo_pnt_mov_clas INT, sg_tipo_pnt_mov_clas VARCHAR(100), ds_tipo_pnt_mov_clas TEXT, id_tipo_pnt_movimento INT,
  sg_tipo_pnt_movimento VARCHAR(100), ds_tipo_pnt_movimento TEXT, observacao TEXT, ordem_laudo_almox INT,
  ordem_saida_almox INT, parecer TEXT, pat_det_cod_ordem_bd_vida_old VARCHAR(100),
  pat_det_cod_ordem_bd_vida_new VARCHAR(100), pat_det_modelo_ordem_bd_vida_old VARCHAR(100),
  pat_det_modelo_ordem_bd_vida_new VARCHAR(100), pat_det_sub_ordem_bd_vida_old VARCHAR(100),
  pat_det_sub_ordem_bd_vida_new VARCHAR(100), qt_fases_old INT, qt_fases_new INT, qt_fios_old INT, qt_fios_new INT,
  sequencia_os INT, status_os_comercial VARCHAR(100), status_sub_os_comercial VARCHAR(100),
  sub_ordem_laudo_almox INT, sub_ordem_saida_almox INT, tipo_ordem_laudo_almox VARCHAR(100),
  tipo_ordem_saida_almox VARCHAR(100), vl_comprimento_old DECIMAL(15,4), vl_comprimento_new DECIMAL(15,4),
  vl_fator_conversao_fase_old DECIMAL(15,4), vl_fator_conversao_fase_new DECIMAL(15,4),
  vl_fator_conversao_neutro_old DECIMAL(15,4), vl_fator_conversao_neutro_new DECIMAL(15,4),
  vl_total_comprimento_old DECIMAL(15,4), vl_total_comprimento_new DECIMAL(15,4), vl_total_kg_fase_old DECIMAL(15,4),
  vl_total_kg_fase_new DECIMAL(15,4), vl_total_kg_neutro_old DECIMAL(15,4), vl_total_kg_neutro_new DECIMAL(15,4),
  ctrl_par VARCHAR(100), ds_material_almox_fase TEXT, ds_material_almox_neutro TEXT, ds_prj TEXT, ds_regiao TEXT,
  ds_segmento_condutor TEXT, ds_segmento_media_tensao TEXT, ds_situacao_segmento_media_tensao TEXT,
  ds_tipo_eq_movimento TEXT, ds_tipo_situacao_dmv TEXT, dt_movimento DATETIME, dt_retirado DATETIME,
  id_laudo INT DEFAULT 0, id_material_almox_fase INT, id_material_almox_neutro INT, id_os_fatd INT, id_parent INT,
  id_pat_det INT, id_prj INT, id_regiao INT, id_segmento_condutor INT, id_segmento_media_tensao INT, id_seq_fatd INT,
  id_situacao_segmento_media_tensao INT, id_sub_os_fatd INT, id_tipo_eq_movimento INT, id_tipo_situacao_dmv INT,
  modelo VARCHAR(100), ordem VARCHAR(100), sg_prj VARCHAR(100), sg_regiao VARCHAR(100),
  sg_segmento_condutor VARCHAR(100), sg_segmento_media_tensao VARCHAR(100),
  sg_situacao_segmento_media_tensao VARCHAR(100), sg_tipo_eq_movimento VARCHAR(100),
  sg_tipo_situacao_dmv VARCHAR(100), sub_ordem VARCHAR(100), validacao TEXT, vl_comprimento DECIMAL(15,4),
  vl_comprimento_extra DECIMAL(15,4), vl_total_comprimento DECIMAL(15,4), vl_total_kg_fase DECIMAL(15,4),
  vl_total_kg_neutro DECIMAL(15,4), pat_det_modelo_ordem_bd_vida VARCHAR(100),
  pat_det_cod_ordem_bd_vida VARCHAR(100), pat_det_sub_ordem_bd_vida VARCHAR(100), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Movimento Segmento de Média Tensão';
CREATE TABLE IF NOT EXISTS segmento_media_tensao_laudo_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, id_laudo_almox INT, ds_laudo_almox TEXT, id_material_origem INT, id_parent INT,
  vl_total_comprimento DECIMAL(15,4), vl_total_kg DECIMAL(15,4), id_segmento_media_tensao_dmv INT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Segmento Média Tensão Laudo Movimento';
CREATE TABLE IF NOT EXISTS segmento_media_tensao_pat (
  id INT PRIMARY KEY, a1_fase DECIMAL(15,4), a1_neutro DECIMAL(15,4), a2_fase DECIMAL(15,4), a2_neutro DECIMAL(15,4),
  a3_fase DECIMAL(15,4), a3_neutro DECIMAL(15,4), a4_fase DECIMAL(15,4), a4_neutro DECIMAL(15,4),
  a5_fase DECIMAL(15,4), a5_neutro DECIMAL(15,4), a6_fase DECIMAL(15,4), a6_neutro DECIMAL(15,4),
  cm_fase VARCHAR(100), cm_neutro VARCHAR(100), ds_a1_fase TEXT, ds_a1_neutro TEXT, ds_a2_fase TEXT,
  ds_a2_neutro TEXT, ds_a3_fase TEXT, ds_a3_neutro TEXT, ds_a4_fase TEXT, ds_a4_neutro TEXT, ds_a5_fase TEXT,
  ds_a5_neutro TEXT, ds_a6_fase TEXT, ds_a6_neutro TEXT, ds_cm_fase TEXT, ds_cm_neutro TEXT, ds_sc TEXT, ds_ti TEXT,
  ds_tuc_fase TEXT, ds_tuc_neutro TEXT, ds_uar TEXT, dt_desativacao DATETIME, dt_imobilizacao DATETIME,
  odi VARCHAR(100), sc VARCHAR(100), ti VARCHAR(100), tuc_fase VARCHAR(100), tuc_neutro VARCHAR(100),
  uar VARCHAR(100),
  FOREIGN KEY (id) REFERENCES segmento_media_tensao (id) ON DELETE CASCADE
) COMMENT='Cadastro do Segmento de Média Tensão - Dados Patrimoniais';
CREATE TABLE IF NOT EXISTS segmento_media_tensao_saida_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, id_saida_almox INT, ds_saida_almox TEXT, id_material INT, id_parent INT,
  vl_total_comprimento DECIMAL(15,4), vl_total_kg DECIMAL(15,4), id_segmento_media_tensao_dmv INT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Segmento Média Tensão Saida Movimento';
CREATE TABLE IF NOT EXISTS sistema_medicao (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, id_ramal INT, id_tipo_padrao INT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Sistema Medição';
CREATE TABLE IF NOT EXISTS sistema_medicao_instalacao (
  id INT AUTO_INCREMENT PRIMARY KEY, id_sistema_medicao INT, id_un_consumidor INT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Sistema Medição Instalação';
CREATE TABLE IF NOT EXISTS situacao_alimentador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key TEXT, imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Situação de Alimentador';
CREATE TABLE IF NOT EXISTS situacao_barramento (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Situação de Barramento';
CREATE TABLE IF NOT EXISTS situacao_conjunto_medicao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Situação do Conjunto de Medição';
CREATE TABLE IF NOT EXISTS situacao_eq_compensador_reativo (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Situação do Equipamento Compensador de Reativo';
CREATE TABLE IF NOT EXISTS situacao_eq_medidor (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Situação do Equipamento Medidor';
CREATE TABLE IF NOT EXISTS situacao_eq_regulador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Situação do Equipamento Regulador';
CREATE TABLE IF NOT EXISTS situacao_eq_seccionador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Situação do Equipamento Seccionador';
CREATE TABLE IF NOT EXISTS situacao_eq_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Situação do Equipamento Transformador';
CREATE TABLE IF NOT EXISTS situacao_ponto_iluminacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Situação do Ponto Iluminação';
CREATE TABLE IF NOT EXISTS situacao_ponto_notavel (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Situação do Ponto Notável';
CREATE TABLE IF NOT EXISTS situacao_projeto (
  id INT AUTO_INCREMENT PRIMARY KEY, imagem_key TEXT, descricao TEXT, sigla VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Situação de Projeto';
CREATE TABLE IF NOT EXISTS situacao_ramal_ligacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key TEXT, imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Situação de Ramal de Ligação';
CREATE TABLE IF NOT EXISTS situacao_segmento_baixa_tensao (
  id INT AUTO_INCREMENT PRIMARY KEY, imagem_key TEXT, descricao TEXT, sigla VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Situação de Segmento de Baixa Tensão';
CREATE TABLE IF NOT EXISTS situacao_segmento_media_tensao (
  id INT AUTO_INCREMENT PRIMARY KEY, imagem_key TEXT, descricao TEXT, sigla VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Situação de Segmento de Média Tensão';
CREATE TABLE IF NOT EXISTS situacao_subestacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key TEXT, imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Situação de Subestação';
CREATE TABLE IF NOT EXISTS situacao_un_compensador_reativo (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key TEXT, imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Situação da Unidade Compensador de Reativo';
CREATE TABLE IF NOT EXISTS situacao_un_consumidor (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Situação da Unidade Consumidor';
CREATE TABLE IF NOT EXISTS situacao_un_regulador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key TEXT, imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro da Situação da Unidade Regulador';
CREATE TABLE IF NOT EXISTS situacao_un_seccionador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key TEXT, imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Situação da Unidade Seccionador';
CREATE TABLE IF NOT EXISTS situacao_un_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key TEXT, imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Situação da Unidade Transformador';
CREATE TABLE IF NOT EXISTS subestacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_antigo VARCHAR(100), id_bairro INT,
  ds_bairro TEXT, id_cidade INT, ds_cidade TEXT, id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100),
  ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100), ds_distribuidora TEXT,
  id_distrito INT, ds_distrito TEXT, id_logradouro INT, ds_logradouro TEXT, id_ponto_notavel INT,
  sg_ponto_notavel VARCHAR(100), ds_ponto_notavel TEXT, id_proprietario INT, sg_proprietario VARCHAR(100),
  ds_proprietario TEXT, id_situacao_subestacao INT, sg_situacao_subestacao VARCHAR(100), ds_situacao_subestacao TEXT,
  id_tipo_subestacao INT, sg_tipo_subestacao VARCHAR(100), ds_tipo_subestacao TEXT, id_uf INT, sg_uf VARCHAR(100),
  ds_uf TEXT, vl_r1 DECIMAL(15,4), id_cep_bairro INT, ds_cep_bairro TEXT, id_cep_cidade INT, ds_cep_cidade TEXT,
  id_cep_distrito INT, ds_cep_distrito TEXT, id_cep_logradouro INT, ds_cep_logradouro TEXT, id_cep_uf INT,
  sg_cep_uf VARCHAR(100), ds_cep_uf TEXT, posicao INT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255),
  data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro Subestação';
CREATE TABLE IF NOT EXISTS tipo_barramento (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Barramento';
CREATE TABLE IF NOT EXISTS tipo_bitola_condutor (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Bitola do Condutor';
CREATE TABLE IF NOT EXISTS tipo_braco_luminaria (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo do Braço de Luminária';
CREATE TABLE IF NOT EXISTS tipo_bypass (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de By-Pass';
CREATE TABLE IF NOT EXISTS tipo_capacidade_elo_fusivel (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Capacidade de Elo Fusível';
CREATE TABLE IF NOT EXISTS tipo_capacidade_interrupcao (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, valor DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo da Capacidade de Interrupção';
CREATE TABLE IF NOT EXISTS tipo_classe (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, ajuda TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Classe';
CREATE TABLE IF NOT EXISTS tipo_classe_exatidao (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo da Classe de Exatidão';
CREATE TABLE IF NOT EXISTS tipo_classe_projeto (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Classe do Projeto';
CREATE TABLE IF NOT EXISTS tipo_classe_sub (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_tipo_classe INT, ds_tipo_classe TEXT,
  sg_tipo_classe VARCHAR(100), padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Sub-Classe';
CREATE TABLE IF NOT EXISTS tipo_classe_tensao (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, valor DECIMAL(15,4), tensao_fim DECIMAL(15,4),
  tensao_ini DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Classe de Tensão';
CREATE TABLE IF NOT EXISTS tipo_compensador_reativo (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Compensador de Reativo';
CREATE TABLE IF NOT EXISTS tipo_composicao_isoladores (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Composição dos Isoladores';
CREATE TABLE IF NOT EXISTS tipo_comunicacao_eq_medidor (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Comunicação do Equipamento Medidor';
CREATE TABLE IF NOT EXISTS tipo_comutacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Comutação';
CREATE TABLE IF NOT EXISTS tipo_condutor (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Condutor';
CREATE TABLE IF NOT EXISTS tipo_configuracao_circuito (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo da Configuração de Circuito';
CREATE TABLE IF NOT EXISTS tipo_conjunto_isoladores (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Conjunto dos Isoladores';
CREATE TABLE IF NOT EXISTS tipo_conjunto_medicao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Conjunto Medição';
CREATE TABLE IF NOT EXISTS tipo_controle (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Controle';
CREATE TABLE IF NOT EXISTS tipo_controle_iluminacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Controle de Iluminação';
CREATE TABLE IF NOT EXISTS tipo_controle_rele (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Controle do Relé';
CREATE TABLE IF NOT EXISTS tipo_corrente (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, valor DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Corrente';
CREATE TABLE IF NOT EXISTS tipo_custos (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, valor DECIMAL(15,4), qt_hh INT, vl_total DECIMAL(15,4),
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Custos';
CREATE TABLE IF NOT EXISTS tipo_disjuntor (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, ajuda TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Disjuntor';
CREATE TABLE IF NOT EXISTS tipo_eq_compensador_reativo (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Equipamento do Compensador Reativo';
CREATE TABLE IF NOT EXISTS tipo_eq_medidor (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro Tipo do Equipamento Medidor';
CREATE TABLE IF NOT EXISTS tipo_eq_movimento (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo Movimento dos Equipamentos';
CREATE TABLE IF NOT EXISTS tipo_eq_partida_iluminacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Equipamento de Partida da Iluminação';
CREATE TABLE IF NOT EXISTS tipo_eq_regulador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Equipamento Regulador';
CREATE TABLE IF NOT EXISTS tipo_eq_seccionador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Equipamento Seccionador';
CREATE TABLE IF NOT EXISTS tipo_eq_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_tipo_fase_conexao_primaria INT,
  id_tipo_fase_conexao_secundaria INT, id_tipo_fase_conexao_terciaria INT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipos de Equipamento Transformador';
CREATE TABLE IF NOT EXISTS tipo_estorno_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Motitvos para Estorno das Movimentações';
CREATE TABLE IF NOT EXISTS tipo_fase_conexao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, qt_fases INT, qt_fios INT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Fase Conexão';
CREATE TABLE IF NOT EXISTS tipo_fases_polos (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, qt_fases INT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Fases / Polos';
CREATE TABLE IF NOT EXISTS tipo_funcao_alimentador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Função do Alimentador';
CREATE TABLE IF NOT EXISTS tipo_grupo_pol (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Tipo Grupo Poligonal';
CREATE TABLE IF NOT EXISTS tipo_grupo_tarifario (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_tipo_grupo_tensao INT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Grupo Tarifário';
CREATE TABLE IF NOT EXISTS tipo_grupo_tensao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Grupo de Tensão';
CREATE TABLE IF NOT EXISTS tipo_instalacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Instalação';
CREATE TABLE IF NOT EXISTS tipo_instalacao_eq_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo da Instalação do Equipamento Transformador';
CREATE TABLE IF NOT EXISTS tipo_isolacao_barramento (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Isolação do Barramento';
CREATE TABLE IF NOT EXISTS tipo_item_projeto (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Itens do Projeto';
CREATE TABLE IF NOT EXISTS tipo_jumper_segmento (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo do Jumper do Segmento de Rede';
CREATE TABLE IF NOT EXISTS tipo_lampada (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Lâmpada';
CREATE TABLE IF NOT EXISTS tipo_laudo (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo do Laudo';
CREATE TABLE IF NOT EXISTS tipo_laudo_destino (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Laudo - Destino';
CREATE TABLE IF NOT EXISTS tipo_laudo_origem (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo do Laudo - Origem';
CREATE TABLE IF NOT EXISTS tipo_ligacao_compensador_reativo (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Ligação do Compensador de Reativo';
CREATE TABLE IF NOT EXISTS tipo_ligacao_interna (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Ligação Interna';
CREATE TABLE IF NOT EXISTS tipo_ligacao_interna_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, ajuda TEXT,
  id_tipo_ligacao_interna_primario INT, sg_tipo_ligacao_interna_primario VARCHAR(100),
  ds_tipo_ligacao_interna_primario TEXT, id_tipo_ligacao_interna_secundario INT,
  sg_tipo_ligacao_interna_secundario VARCHAR(100), ds_tipo_ligacao_interna_secundario TEXT,
  id_tipo_ligacao_interna_terciario INT, sg_tipo_ligacao_interna_terciario VARCHAR(100),
  ds_tipo_ligacao_interna_terciario TEXT, observacao TEXT, qt_enrolamentos INT, qt_fases INT,
  imagem_esquema LONGBLOB, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Ligação Interna do Transformador';
CREATE TABLE IF NOT EXISTS tipo_ligacao_nucleo (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Ligação Núcleo';
CREATE TABLE IF NOT EXISTS tipo_ligacao_regulador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Ligação do Regulador';
CREATE TABLE IF NOT EXISTS tipo_ligacao_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Ligação Transformador';
CREATE TABLE IF NOT EXISTS tipo_ligacao_ventilacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Ligação Ventilação';
CREATE TABLE IF NOT EXISTS tipo_local_eq_seccionador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo do Local do Equipamento Seccionador';
CREATE TABLE IF NOT EXISTS tipo_local_instalacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Local da Instalação';
CREATE TABLE IF NOT EXISTS tipo_luminaria (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Luminária';
CREATE TABLE IF NOT EXISTS tipo_material_barramento (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Material do Barramento';
CREATE TABLE IF NOT EXISTS tipo_material_isoladores (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo do Material dos Isoladores';
CREATE TABLE IF NOT EXISTS tipo_meio_isolante (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Meio Isolante';
CREATE TABLE IF NOT EXISTS tipo_motivo_movimento (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, desativa TINYINT(1) DEFAULT 0,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo do Motivo Movimento';
CREATE TABLE IF NOT EXISTS tipo_natureza_segmento (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Natureza do Segmento de Rede';
CREATE TABLE IF NOT EXISTS tipo_operacao_regulador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Operação do Regulador';
CREATE TABLE IF NOT EXISTS tipo_padrao_medicao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, qt_instalacao INT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Padrão da Medição';
CREATE TABLE IF NOT EXISTS tipo_patrimonio (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo do Patrimônio';
CREATE TABLE IF NOT EXISTS tipo_pessoa (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Pessoa';
CREATE TABLE IF NOT EXISTS tipo_pnt_causas (
  id INT AUTO_INCREMENT PRIMARY KEY, desativa TINYINT(1) DEFAULT 0, sigla VARCHAR(100), descricao TEXT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Causas - Ponto Notável';
CREATE TABLE IF NOT EXISTS tipo_pnt_mov_clas (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Movimento Classificação - Ponto Notável';
CREATE TABLE IF NOT EXISTS tipo_pnt_movimento (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_tipo_patrimonio INT,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Movimento - Ponto Notável';
CREATE TABLE IF NOT EXISTS tipo_ponto_notavel (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Ponto Notável';
CREATE TABLE IF NOT EXISTS tipo_posicao_estado_operacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Posição do Estado de Operação';
CREATE TABLE IF NOT EXISTS tipo_posicao_normal_operacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Posição Normal de Operação';
CREATE TABLE IF NOT EXISTS tipo_posto_horario (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Posto Horário';
CREATE TABLE IF NOT EXISTS tipo_posto_transformacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Posto de Transformação';
CREATE TABLE IF NOT EXISTS tipo_potencia_aparente (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, valor DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Potência Aparente';
CREATE TABLE IF NOT EXISTS tipo_potencia_iluminacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, fator_potencia DECIMAL(15,4),
  id_tipo_lampada INT, sg_tipo_lampada VARCHAR(100), ds_tipo_lampada TEXT, pd_reator DECIMAL(15,4),
  periodicidade INT, potencia_lampada DECIMAL(15,4), potencia_reator DECIMAL(15,4), pw_reator DECIMAL(15,4),
  pw_rele DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Potência de Iluminação';
CREATE TABLE IF NOT EXISTS tipo_potencia_reativa (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, valor DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Potência Reativa';
CREATE TABLE IF NOT EXISTS tipo_potencia_rele (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, valor DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Potência do Relé';
CREATE TABLE IF NOT EXISTS tipo_prj_movto_item (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo do Movimento do Item no Projeto';
CREATE TABLE IF NOT EXISTS tipo_projeto (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Projeto';
CREATE TABLE IF NOT EXISTS tipo_protecao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro do Tipo de Proteção';
CREATE TABLE IF NOT EXISTS tipo_rele (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo do Relé';
CREATE TABLE IF NOT EXISTS tipo_resistencia_regulatoria (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, resistencia DECIMAL(15,4),
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Resistência Regulatória';
CREATE TABLE IF NOT EXISTS tipo_seccionador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Seccionador';
CREATE TABLE IF NOT EXISTS tipo_sistema_atendimento (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Sistema de Atendimento';
CREATE TABLE IF NOT EXISTS tipo_situacao_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo da Situação Movimento';
CREATE TABLE IF NOT EXISTS tipo_subestacao (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Subestação';
CREATE TABLE IF NOT EXISTS tipo_tap (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, primaria_fim DECIMAL(15,4),
  primaria_ini DECIMAL(15,4), secundaria_fim DECIMAL(15,4), secundaria_ini DECIMAL(15,4), valor DECIMAL(15,4),
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Tap';
CREATE TABLE IF NOT EXISTS tipo_tap_nivel (
  id INT AUTO_INCREMENT PRIMARY KEY, id_tipo_tap INT, valor DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Tipo Tap Nível';
CREATE TABLE IF NOT EXISTS tipo_temporizador_regulador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Temporizador do Regulador';
CREATE TABLE IF NOT EXISTS tipo_tensao (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, valor DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Tensão';
CREATE TABLE IF NOT EXISTS tipo_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo do Transformador';
CREATE TABLE IF NOT EXISTS tipo_trecho_segmento (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Trecho do Segmento de Rede';
CREATE TABLE IF NOT EXISTS tipo_un_consumidor (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Tipo Unidade Consumidor';
CREATE TABLE IF NOT EXISTS tipo_unc_movimento (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, desativa TINYINT(1) DEFAULT 0,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Movimento da Un.Consumidor';
CREATE TABLE IF NOT EXISTS tipo_unidade (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_tipo_unidade_grupo INT,
  sg_tipo_unidade_grupo VARCHAR(100), ds_tipo_unidade_grupo TEXT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Unidade';
CREATE TABLE IF NOT EXISTS tipo_unidade_consumidor (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Unidade Consumidor';
CREATE TABLE IF NOT EXISTS tipo_unidade_grupo (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo do Grupo de Unidade';
CREATE TABLE IF NOT EXISTS tipo_unidade_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, id_tipo_unidade INT,
  sg_tipo_unidade VARCHAR(100), ds_tipo_unidade TEXT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo Unidade Transformador';
CREATE TABLE IF NOT EXISTS tipo_vip (
  id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(100), descricao TEXT, imagem_key VARCHAR(100), imagem LONGBLOB,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Tipo de Vip';
CREATE TABLE IF NOT EXISTS trecho_segmento_media_tensao_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, analise_laudo TEXT, analise_requisicao TEXT, class_comercial TEXT,
  data_apontamento_laudo_almox DATETIME, data_laudo_almox DATETIME, data_requisicao_almox DATETIME,
  data_saida_almox DATETIME, desativa TINYINT(1) DEFAULT 0, dt_inicio DATETIME, dt_instalacao DATETIME,
  dt_retirada DATETIME, dt_termino DATETIME, id_laudo_almox INT, ds_laudo_almox TEXT, id_material_almox_fase_old INT,
  ds_material_almox_fase_old TEXT, id_material_almox_fase_new INT, ds_material_almox_fase_new TEXT,
  id_material_almox_neutro_old INT, ds_material_almox_neutro_old TEXT, id_material_almox_neutro_new INT,
  ds_material_almox_neutro_new TEXT, id_ordem_laudo_almox INT, id_ordem_saida_almox INT, id_os_comercial INT,
  id_pat INT, ds_pat TEXT, id_pat_det INT, id_pat_det_old INT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT,
  id_regiao_old INT, sg_regiao_old VARCHAR(100), ds_regiao_old TEXT, id_saida_almox INT, ds_saida_almox TEXT,
  id_segmento_condutor_old INT, sg_segmento_condutor_old VARCHAR(100), ds_segmento_condutor_old TEXT,
  id_segmento_condutor_new INT, sg_segmento_condutor_new VARCHAR(100), ds_segmento_condutor_new TEXT,
  id_segmento_media_tensao INT, sg_segmento_media_tensao VARCHAR(100), ds_segmento_media_tensao TEXT,
  id_segmento_media_tensao_old INT, sg_segmento_media_tensao_old VARCHAR(100), ds_segmento_media_tensao_old TEXT,
  id_sub_os_comercial INT, id_tipo_motivo_movimento INT, sg_tipo_motivo_movimento VARCHAR(100),
  ds_tipo_motivo_movimento TEXT, id_tipo_pnt_causas INT, sg_tipo_pnt_causas VARCHAR(100), ds_tipo_pnt_causas TEXT,
  id_tipo_pnt_mov_clas INT, sg_tipo_pnt_mov_clas VARCHAR(100), ds_tipo_pnt_mov_clas TEXT, id_tipo_pnt_movimento INT,
  sg_tipo_pnt_movimento VARCHAR(100), ds_tipo_pnt_movimento TEXT, observacao TEXT, ordem_laudo_almox INT,
  ordem_saida_almox INT, parecer TEXT, pat_det_cod_ordem_bd_vida VARCHAR(100),
  pat_det_cod_ordem_bd_vida_old VARCHAR(100), pat_det_modelo_ordem_bd_vida VARCHAR(100),
  pat_det_modelo_ordem_bd_vida_old VARCHAR(100), pat_det_sub_ordem_bd_vida VARCHAR(100),
  pat_det_sub_ordem_bd_vida_old VARCHAR(100), qt_fases_old INT, qt_fases_new INT, qt_fios_old INT, qt_fios_new INT,
  sequencia_os INT, sub_ordem_laudo_almox INT, sub_ordem_saida_almox INT, tipo_ordem_laudo_almox VARCHAR(100),
  tipo_ordem_saida_almox VARCHAR(100), vl_comprimento_old DECIMAL(15,4), vl_comprimento_new DECIMAL(15,4),
  vl_total_comprimento_old DECIMAL(15,4), vl_total_comprimento_new DECIMAL(15,4), vl_total_kg_fase_old DECIMAL(15,4),
  vl_total_kg_fase_new DECIMAL(15,4), vl_total_kg_neutro_old DECIMAL(15,4), vl_total_kg_neutro_new DECIMAL(15,4),
  dt_movimento DATETIME, id_tipo_situacao_dmv INT, id_laudo INT DEFAULT 0, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Movimento Segmento de Média Tensão';
CREATE TABLE IF NOT EXISTS un_compensador_reativo (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, arquivo_simbologia TEXT, banco_compensador TINYINT(1) DEFAULT 0,
  d_angulo DOUBLE, dt_instalacao DATETIME, f_nox DOUBLE, f_noy DOUBLE, id_antigo VARCHAR(100),
  id_situacao_un_compensador_reativo INT, sg_situacao_un_compensador_reativo VARCHAR(100),
  ds_situacao_un_compensador_reativo TEXT, id_tipo_compensador_reativo INT, sg_tipo_compensador_reativo VARCHAR(100),
  ds_tipo_compensador_reativo TEXT, id_tipo_controle INT, sg_tipo_controle VARCHAR(100), ds_tipo_controle TEXT,
  id_tipo_grupo_tensao INT, sg_tipo_grupo_tensao VARCHAR(100), ds_tipo_grupo_tensao TEXT, id_tipo_unidade INT,
  sg_tipo_unidade VARCHAR(100), ds_tipo_unidade TEXT, id_tipo_unidade_seccionador INT,
  sg_tipo_unidade_seccionador VARCHAR(100), ds_tipo_unidade_seccionador TEXT, instalacao TEXT, t_angulo DOUBLE,
  texto TEXT, u_angulo DOUBLE, d_fixar TINYINT(1) DEFAULT 0, d_nox DOUBLE, d_noy DOUBLE, dt_desativacao DATETIME,
  id_alimentador INT, sg_alimentador VARCHAR(100), ds_alimentador TEXT, id_conjunto_eletrico INT,
  sg_conjunto_eletrico VARCHAR(100), ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100),
  ds_distribuidora TEXT, id_ponto_notavel INT, sg_ponto_notavel VARCHAR(100), ds_ponto_notavel TEXT,
  id_proprietario INT, sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100),
  ds_regiao TEXT, id_subestacao INT, sg_subestacao VARCHAR(100), ds_subestacao TEXT,
  id_tipo_capacidade_elo_fusivel INT, sg_tipo_capacidade_elo_fusivel VARCHAR(100),
  ds_tipo_capacidade_elo_fusivel TEXT, id_tipo_classe_tensao INT, ds_tipo_classe_tensao TEXT,
  vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_fase_conexao INT, sg_tipo_fase_conexao VARCHAR(100),
  ds_tipo_fase_conexao TEXT, id_tipo_ligacao_compensador_reativo INT,
  sg_tipo_ligacao_compensador_reativo VARCHAR(100), ds_tipo_ligacao_compensador_reativo TEXT,
  id_tipo_potencia_reativa INT, ds_tipo_potencia_reativa TEXT, vl_tipo_potencia_reativa DECIMAL(15,4),
  id_tipo_tensao INT, ds_tipo_tensao TEXT, vl_tipo_tensao DECIMAL(15,4), id_un_transformador INT,
  ds_un_transformador TEXT, in_un_transformador TEXT, nr_placa VARCHAR(100), posicao INT, qt_fases INT,
  t_fixar TINYINT(1) DEFAULT 0, t_nox DOUBLE, t_noy DOUBLE, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255),
  data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro de Unidade de Compensador Reativo';
CREATE TABLE IF NOT EXISTS un_compensador_reativo_del (
  id INT PRIMARY KEY, id_tipo_capacidade_elo_fusivel INT, sg_tipo_capacidade_elo_fusivel VARCHAR(100),
  ds_tipo_capacidade_elo_fusivel TEXT, id_tipo_classe_tensao INT, ds_tipo_classe_tensao TEXT,
  vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_fase_conexao INT, sg_tipo_fase_conexao VARCHAR(100),
  ds_tipo_fase_conexao TEXT, id_tipo_ligacao_compensador_reativo INT,
  sg_tipo_ligacao_compensador_reativo VARCHAR(100), ds_tipo_ligacao_compensador_reativo TEXT,
  id_tipo_potencia_reativa INT, ds_tipo_potencia_reativa TEXT, vl_tipo_potencia_reativa DECIMAL(15,4),
  id_tipo_tensao INT, ds_tipo_tensao TEXT, vl_tipo_tensao DECIMAL(15,4), qt_fases INT
) COMMENT='Cadastro de Unidade de Compensador Reativo - Dados Elétricos';
CREATE TABLE IF NOT EXISTS un_compensador_reativo_dlo (
  id INT PRIMARY KEY, id_alimentador INT, sg_alimentador VARCHAR(100), ds_alimentador TEXT, id_conjunto_eletrico INT,
  sg_conjunto_eletrico VARCHAR(100), ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100),
  ds_distribuidora TEXT, id_ponto_notavel INT, sg_ponto_notavel VARCHAR(100), ds_ponto_notavel TEXT,
  id_proprietario INT, sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100),
  ds_regiao TEXT, id_subestacao INT, sg_subestacao VARCHAR(100), ds_subestacao TEXT, id_un_transformador INT,
  ds_un_transformador TEXT, in_un_transformador TEXT, posicao INT
) COMMENT='Cadastro de Unidade de Compensador Reativo - Dados de Localização';
CREATE TABLE IF NOT EXISTS un_consumidor (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, arquivo_simbologia TEXT, conta VARCHAR(100), d_angulo DOUBLE,
  d_nox DOUBLE, d_noy DOUBLE, dt_conexao DATETIME, e_nox DOUBLE, e_noy DOUBLE, f_nox DOUBLE, f_noy DOUBLE,
  id_antigo VARCHAR(100), id_grupo_tensao INT, sg_grupo_tensao VARCHAR(100), ds_grupo_tensao TEXT, id_posicao INT,
  sg_posicao VARCHAR(100), ds_posicao TEXT, id_posicao_un_consumidor INT, sg_posicao_un_consumidor VARCHAR(100),
  ds_posicao_un_consumidor TEXT, id_situacao INT, sg_situacao VARCHAR(100), ds_situacao TEXT,
  id_situacao_un_consumidor INT, sg_situacao_un_consumidor VARCHAR(100), ds_situacao_un_consumidor TEXT, id_tipo INT,
  sg_tipo VARCHAR(100), ds_tipo TEXT, id_tipo_classe INT, sg_tipo_classe VARCHAR(100), ds_tipo_classe TEXT,
  id_tipo_classe_sub INT, sg_tipo_classe_sub VARCHAR(100), ds_tipo_classe_sub TEXT, id_tipo_fase_conexao INT,
  sg_tipo_fase_conexao VARCHAR(100), ds_tipo_fase_conexao TEXT, id_tipo_grupo_tarifario INT,
  sg_tipo_grupo_tarifario VARCHAR(100), ds_tipo_grupo_tarifario TEXT, id_tipo_grupo_tensao INT,
  sg_tipo_grupo_tensao VARCHAR(100), ds_tipo_grupo_tensao TEXT, id_tipo_posto_horario INT,
  sg_tipo_posto_horario VARCHAR(100), ds_tipo_posto_horario TEXT, id_tipo_sistema_atendimento INT,
  sg_tipo_sistema_atendimento VARCHAR(100), ds_tipo_sistema_atendimento TEXT, id_tipo_tensao INT,
  ds_tipo_tensao TEXT, vl_tipo_tensao DECIMAL(15,4), id_tipo_unidade_consumidor INT,
  sg_tipo_unidade_consumidor VARCHAR(100), ds_tipo_unidade_consumidor TEXT, id_tipo_vip INT,
  sg_tipo_vip VARCHAR(100), ds_tipo_vip TEXT, livro INT, t_angulo DOUBLE, texto TEXT,
  vip_comercial TINYINT(1) DEFAULT 0, vip_tecnico TINYINT(1) DEFAULT 0, zlc VARCHAR(100), zona INT,
  complemento_endereco TEXT, d_fixar TINYINT(1) DEFAULT 0, distancia DECIMAL(15,4), dt_corte DATETIME,
  dt_desativacao DATETIME, dt_desligamento DATETIME, dt_ligacao DATETIME, id_alimentador INT,
  sg_alimentador VARCHAR(100), ds_alimentador TEXT, id_cep_bairro INT, ds_cep_bairro TEXT, id_cep_cidade INT,
  ds_cep_cidade TEXT, id_cep_distrito INT, ds_cep_distrito TEXT, id_cep_logradouro INT, ds_cep_logradouro TEXT,
  id_cep_uf INT, sg_cep_uf VARCHAR(100), ds_cep_uf TEXT, id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100),
  ds_conjunto_eletrico TEXT, id_conjunto_medicao INT, sg_conjunto_medicao VARCHAR(100), ds_conjunto_medicao TEXT,
  id_distribuidora INT, sg_distribuidora VARCHAR(100), ds_distribuidora TEXT, id_eq_medidor INT,
  sg_eq_medidor VARCHAR(100), ds_eq_medidor TEXT, id_material_almox INT, ds_material_almox TEXT,
  id_material_almox_fase INT, ds_material_almox_fase TEXT, id_material_almox_neutro INT,
  ds_material_almox_neutro TEXT, id_ponto_notavel INT, sg_ponto_notavel VARCHAR(100), ds_ponto_notavel TEXT,
  id_proprietario INT, sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_ramal_ligacao INT,
  sg_ramal_ligacao VARCHAR(100), ds_ramal_ligacao TEXT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT,
  id_subestacao INT, sg_subestacao VARCHAR(100), ds_subestacao TEXT, id_tipo_padrao_medicao INT,
  sg_tipo_padrao_medicao VARCHAR(100), ds_tipo_padrao_medicao TEXT, id_uc INT, id_un_seccionador INT,
  ds_un_seccionador TEXT, in_un_seccionador TEXT, id_un_transformador INT, ds_un_transformador TEXT,
  in_un_transformador TEXT, nr_endereco INT, posicao INT, qt_fases INT, qt_fios INT, qtd_uc INT, rota VARCHAR(100),
  t_fixar TINYINT(1) DEFAULT 0, t_nox DOUBLE, t_noy DOUBLE, vl_comprimento DECIMAL(15,4),
  vl_total_comprimento DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255),
  data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro de Unidade Consumidor';
CREATE TABLE IF NOT EXISTS un_consumidor_dft (
  id INT AUTO_INCREMENT PRIMARY KEY, ano_mes_referencia INT, branca DECIMAL(15,4), dt_leitura_inicial DATETIME,
  dt_leitura_termino DATETIME, id_tipo_classe INT, sg_tipo_classe VARCHAR(100), ds_tipo_classe TEXT,
  id_tipo_classe_sub INT, sg_tipo_classe_sub VARCHAR(100), ds_tipo_classe_sub TEXT, id_un_consumidor INT,
  id_un_transformador INT, inj_fora_ponta DECIMAL(15,4), inj_intermediario DECIMAL(15,4), inj_ponta DECIMAL(15,4),
  inj_total DECIMAL(15,4), kw_fora_ponta DECIMAL(15,4), kw_ponta DECIMAL(15,4), kwh_fora_ponta DECIMAL(15,4),
  kwh_intermediario DECIMAL(15,4), kwh_ponta DECIMAL(15,4), kwh_total DECIMAL(15,4), livre DECIMAL(15,4),
  parcialmente_cativo TINYINT(1) DEFAULT 0, reservado DECIMAL(15,4), uso_fora_ponta DECIMAL(15,4),
  uso_intermediario DECIMAL(15,4), uso_ponta DECIMAL(15,4), uso_total DECIMAL(15,4)
) COMMENT='Cadastro de Unidade Consumidor - Dados de Faturamento';
CREATE TABLE IF NOT EXISTS un_consumidor_dlo (
  id INT PRIMARY KEY, complemento_endereco TEXT, complemento_logradouro TEXT, id_alimentador INT,
  sg_alimentador VARCHAR(100), ds_alimentador TEXT, id_bairro INT, ds_bairro TEXT, id_cidade INT, ds_cidade TEXT,
  id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100), ds_conjunto_eletrico TEXT, id_distribuidora INT,
  sg_distribuidora VARCHAR(100), ds_distribuidora TEXT, id_distrito INT, ds_distrito TEXT, id_eq_medidor INT,
  sg_eq_medidor VARCHAR(100), ds_eq_medidor TEXT, id_logradouro INT, ds_logradouro TEXT, id_ponto_notavel INT,
  sg_ponto_notavel VARCHAR(100), ds_ponto_notavel TEXT, id_ramal_ligacao INT, sg_ramal_ligacao VARCHAR(100),
  ds_ramal_ligacao TEXT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT, id_subestacao INT,
  sg_subestacao VARCHAR(100), ds_subestacao TEXT, id_uf INT, sg_uf VARCHAR(100), ds_uf TEXT, id_un_seccionador INT,
  ds_un_seccionador TEXT, in_un_seccionador TEXT, id_un_transformador INT, ds_un_transformador TEXT,
  in_un_transformador TEXT, nr_endereco INT, numero_logradouro INT, posicao INT
) COMMENT='Cadastro de Unidade Consumidor - Dados de Localização';
CREATE TABLE IF NOT EXISTS un_consumidor_dmv (
  id INT AUTO_INCREMENT PRIMARY KEY, analise_laudo_eq_medidor TEXT, analise_laudo_ramal_ligacao TEXT,
  analise_requisicao TEXT, class_comercial TEXT, conta VARCHAR(100), data_apontamento_laudo_almox_eq DATETIME,
  data_apontamento_laudo_almox_rl DATETIME, data_laudo_almox_eq DATETIME, data_laudo_almox_rl DATETIME,
  desativa_eq_medidor TINYINT(1) DEFAULT 0, desativa_ramal_ligacao TINYINT(1) DEFAULT 0, dt_inicio DATETIME,
  dt_movimento DATETIME, dt_termino DATETIME, id_eq_medidor INT, sg_eq_medidor VARCHAR(100), ds_eq_medidor TEXT,
  id_grandeza_medida_eq_medidor INT, sg_grandeza_medida_eq_medidor VARCHAR(100), ds_grandeza_medida_eq_medidor TEXT,
  id_laudo_almox_eq INT, ds_laudo_almox_eq TEXT, id_laudo_almox_rl INT, ds_laudo_almox_rl TEXT,
  id_material_almox INT, ds_material_almox TEXT, id_material_almox_fase INT, ds_material_almox_fase TEXT,
  id_material_almox_neutro INT, ds_material_almox_neutro TEXT, id_ordem_laudo_almox_eq INT,
  id_ordem_laudo_almox_rl INT, id_os_comercial INT, id_pat INT, ds_pat TEXT, id_pat_det INT, id_pat_det_old INT,
  id_proprietario INT, sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_ramal_ligacao INT,
  sg_ramal_ligacao VARCHAR(100), ds_ramal_ligacao TEXT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT,
  id_segmento_condutor INT, sg_segmento_condutor VARCHAR(100), ds_segmento_condutor TEXT, id_sub_os_comercial INT,
  id_tipo_eq_medidor INT, sg_tipo_eq_medidor VARCHAR(100), ds_tipo_eq_medidor TEXT, id_tipo_fases_polos INT,
  sg_tipo_fases_polos VARCHAR(100), ds_tipo_fases_polos TEXT, id_tipo_padrao_medicao INT,
  sg_tipo_padrao_medicao VARCHAR(100), ds_tipo_padrao_medicao TEXT, id_tipo_unc_movimento INT,
  sg_tipo_unc_movimento VARCHAR(100), ds_tipo_unc_movimento TEXT, id_un_consumidor INT, ds_un_consumidor TEXT,
  livro INT, observacao TEXT, ordem_laudo_almox_eq INT, ordem_laudo_almox_rl INT, parecer_eq_medidor TEXT,
  parecer_ramal_ligacao TEXT, pat_det_cod_ordem_bd_vida VARCHAR(100), pat_det_cod_ordem_bd_vida_old VARCHAR(100),
  pat_det_modelo_ordem_bd_vida VARCHAR(100), pat_det_modelo_ordem_bd_vida_old VARCHAR(100),
  pat_det_sub_ordem_bd_vida VARCHAR(100), pat_det_sub_ordem_bd_vida_old VARCHAR(100), qt_fases INT, qt_fios INT,
  qtd_uc INT, sequencia_os INT, sub_ordem_laudo_almox_eq INT, sub_ordem_laudo_almox_rl INT,
  tipo_ordem_laudo_almox_eq VARCHAR(100), tipo_ordem_laudo_almox_rl VARCHAR(100), vl_comprimento DECIMAL(15,4),
  vl_total_comprimento DECIMAL(15,4), vl_total_kg_fase DECIMAL(15,4), vl_total_kg_neutro DECIMAL(15,4), zona INT,
  zlc VARCHAR(100), id_situacao_un_consumidor INT, id_tipo_situacao_dmv INT, desativa TINYINT(1) DEFAULT 0,
  id_parent INT, id_tipo_eq_movimento INT, dt_instalacao DATETIME, dt_retirado DATETIME, dt_retirada DATETIME,
  id_tipo_motivo_movimento INT, id_seq_fatd INT, id_os_fatd INT, id_sub_os_fatd INT, id_laudo_almox INT,
  ds_laudo_almox TEXT, id_saida_almox INT, ds_saida_almox TEXT, analise_laudo TEXT, parecer TEXT,
  modelo VARCHAR(100), ordem VARCHAR(100), sub_ordem VARCHAR(100), id_laudo INT DEFAULT 0,
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Movimento Unidade Consumidor';
CREATE TABLE IF NOT EXISTS un_regulador (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, arquivo_simbologia TEXT, banco_regulador TINYINT(1) DEFAULT 0,
  d_angulo DOUBLE, dt_instalacao DATETIME, f_nox DOUBLE, f_noy DOUBLE, id_antigo VARCHAR(100),
  id_situacao_un_regulador INT, sg_situacao_un_regulador VARCHAR(100), ds_situacao_un_regulador TEXT,
  id_tipo_grupo_tensao INT, sg_tipo_grupo_tensao VARCHAR(100), ds_tipo_grupo_tensao TEXT,
  id_tipo_operacao_regulador INT, sg_tipo_operacao_regulador VARCHAR(100), ds_tipo_operacao_regulador TEXT,
  id_tipo_unidade INT, sg_tipo_unidade VARCHAR(100), ds_tipo_unidade TEXT, instalacao TEXT, t_angulo DOUBLE,
  texto TEXT, u_angulo DOUBLE, c_nox DOUBLE, c_noy DOUBLE, cq_reativo DECIMAL(15,4), cq_reativo_polo DECIMAL(15,4),
  cq_resistivo DECIMAL(15,4), cq_resistivo_polo DECIMAL(15,4), d_fixar TINYINT(1) DEFAULT 0, d_nox DOUBLE,
  d_noy DOUBLE, dt_desativacao DATETIME, fx_bloqueio DECIMAL(15,4), fx_regulacao DECIMAL(15,4), id_alimentador INT,
  sg_alimentador VARCHAR(100), ds_alimentador TEXT, id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100),
  ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100), ds_distribuidora TEXT,
  id_ponto_notavel_1 INT, sg_ponto_notavel_1 VARCHAR(100), ds_ponto_notavel_1 TEXT, id_ponto_notavel_2 INT,
  sg_ponto_notavel_2 VARCHAR(100), ds_ponto_notavel_2 TEXT, id_proprietario INT, sg_proprietario VARCHAR(100),
  ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT, id_relacao_corrente_primario INT,
  ds_relacao_corrente_primario TEXT, id_relacao_corrente_secundario INT, ds_relacao_corrente_secundario TEXT,
  id_relacao_potencia_primario INT, ds_relacao_potencia_primario TEXT, id_relacao_potencia_secundario INT,
  ds_relacao_potencia_secundario TEXT, id_subestacao INT, sg_subestacao VARCHAR(100), ds_subestacao TEXT,
  id_tipo_classe_tensao INT, ds_tipo_classe_tensao TEXT, vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_corrente INT,
  ds_tipo_corrente TEXT, vl_tipo_corrente DECIMAL(15,4), id_tipo_fase_conexao INT, sg_tipo_fase_conexao VARCHAR(100),
  ds_tipo_fase_conexao TEXT, id_tipo_ligacao_regulador INT, sg_tipo_ligacao_regulador VARCHAR(100),
  ds_tipo_ligacao_regulador TEXT, id_tipo_potencia_aparente INT, ds_tipo_potencia_aparente TEXT,
  vl_tipo_potencia_aparente DECIMAL(15,4), id_tipo_temporizador_regulador INT,
  sg_tipo_temporizador_regulador VARCHAR(100), ds_tipo_temporizador_regulador TEXT, id_tipo_tensao INT,
  ds_tipo_tensao TEXT, vl_tipo_tensao DECIMAL(15,4), insensibilidade DECIMAL(15,4), nr_placa VARCHAR(100), posicao_1 INT,
  posicao_2 INT, qt_degraus INT, qt_fases INT, t_fixar TINYINT(1) DEFAULT 0, t_nox DOUBLE, t_noy DOUBLE,
  temporizacao DECIMAL(15,4), utiliza_limitador_tensao TINYINT(1) DEFAULT 0, vl_maxima_tensao DECIMAL(15,4),
  vl_minima_tensao DECIMAL(15,4), vl_r DECIMAL(15,4), vl_xhl DECIMAL(15,4), padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro de Unidade Regulador';
CREATE TABLE IF NOT EXISTS un_regulador_del (
  id INT PRIMARY KEY, cq_reativo DECIMAL(15,4), cq_reativo_polo DECIMAL(15,4), cq_resistivo DECIMAL(15,4),
  cq_resistivo_polo DECIMAL(15,4), fx_bloqueio DECIMAL(15,4), fx_regulacao DECIMAL(15,4),
  id_relacao_corrente_primario INT, ds_relacao_corrente_primario TEXT, id_relacao_corrente_secundario INT,
  ds_relacao_corrente_secundario TEXT, id_relacao_potencia_primario INT, ds_relacao_potencia_primario TEXT,
  id_relacao_potencia_secundario INT, ds_relacao_potencia_secundario TEXT, id_tipo_classe_tensao INT,
  ds_tipo_classe_tensao TEXT, vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_corrente INT, ds_tipo_corrente TEXT,
  vl_tipo_corrente DECIMAL(15,4), id_tipo_fase_conexao INT, sg_tipo_fase_conexao VARCHAR(100),
  ds_tipo_fase_conexao TEXT, id_tipo_ligacao_regulador INT, sg_tipo_ligacao_regulador VARCHAR(100),
  ds_tipo_ligacao_regulador TEXT, id_tipo_potencia_aparente INT, ds_tipo_potencia_aparente TEXT,
  vl_tipo_potencia_aparente DECIMAL(15,4), id_tipo_temporizador_regulador INT,
  sg_tipo_temporizador_regulador VARCHAR(100), ds_tipo_temporizador_regulador TEXT, id_tipo_tensao INT,
  ds_tipo_tensao TEXT, vl_tipo_tensao DECIMAL(15,4), insensibilidade DECIMAL(15,4), qt_degraus INT, qt_fases INT,
  temporizacao DECIMAL(15,4), utiliza_limitador_tensao TINYINT(1) DEFAULT 0, vl_maxima_tensao DECIMAL(15,4),
  vl_minima_tensao DECIMAL(15,4), vl_r DECIMAL(15,4), vl_xhl DECIMAL(15,4)
) COMMENT='Cadastro de Unidade Regulador - Dados Elétricos';
CREATE TABLE IF NOT EXISTS un_regulador_dlo (
  id INT PRIMARY KEY, id_alimentador INT, sg_alimentador VARCHAR(100), ds_alimentador TEXT, id_conjunto_eletrico INT,
  sg_conjunto_eletrico VARCHAR(100), ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100),
  ds_distribuidora TEXT, id_ponto_notavel_1 INT, sg_ponto_notavel_1 VARCHAR(100), ds_ponto_notavel_1 TEXT,
  id_ponto_notavel_2 INT, sg_ponto_notavel_2 VARCHAR(100), ds_ponto_notavel_2 TEXT, id_proprietario INT,
  sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT,
  id_subestacao INT, sg_subestacao VARCHAR(100), ds_subestacao TEXT, nr_placa VARCHAR(100), posicao_1 INT, posicao_2 INT
) COMMENT='Cadastro de Unidade Regulador - Dados de Localização';
CREATE TABLE IF NOT EXISTS un_seccionador (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, arquivo_simbologia TEXT, d_angulo DOUBLE,
  dt_instalacao DATETIME, f_nox DOUBLE, f_noy DOUBLE, id_antigo VARCHAR(100), id_grupo_tensao INT,
  sg_grupo_tensao VARCHAR(100), ds_grupo_tensao TEXT, id_posicao_estado INT, sg_posicao_estado VARCHAR(100),
  ds_posicao_estado TEXT, id_posicao_normal INT, sg_posicao_normal VARCHAR(100), ds_posicao_normal TEXT,
  id_situacao INT, sg_situacao VARCHAR(100), ds_situacao TEXT, id_situacao_un_seccionador INT,
  sg_situacao_un_seccionador VARCHAR(100), ds_situacao_un_seccionador TEXT, id_tipo_controle INT,
  sg_tipo_controle VARCHAR(100), ds_tipo_controle TEXT, id_tipo_grupo_tensao INT, sg_tipo_grupo_tensao VARCHAR(100),
  ds_tipo_grupo_tensao TEXT, id_tipo_posicao_estado_operacao INT, sg_tipo_posicao_estado_operacao VARCHAR(100),
  ds_tipo_posicao_estado_operacao TEXT, id_tipo_posicao_normal_operacao INT,
  sg_tipo_posicao_normal_operacao VARCHAR(100), ds_tipo_posicao_normal_operacao TEXT, id_tipo_unidade INT,
  sg_tipo_unidade VARCHAR(100), ds_tipo_unidade TEXT, id_un_transformador INT, ds_un_transformador TEXT,
  in_un_transformador TEXT, instalacao TEXT, t_angulo DOUBLE, telecomandada TINYINT(1) DEFAULT 0, texto TEXT,
  u_angulo DOUBLE, c_nox DOUBLE, c_noy DOUBLE, d_fixar TINYINT(1) DEFAULT 0, d_nox DOUBLE, d_noy DOUBLE,
  dt_desativacao DATETIME, id_alimentador INT, sg_alimentador VARCHAR(100), ds_alimentador TEXT,
  id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100), ds_conjunto_eletrico TEXT, id_distribuidora INT,
  sg_distribuidora VARCHAR(100), ds_distribuidora TEXT, id_interrupcao_assimetrica INT,
  ds_interrupcao_assimetrica TEXT, vl_interrupcao_assimetrica DECIMAL(15,4), id_ponto_notavel_1 INT,
  sg_ponto_notavel_1 VARCHAR(100), ds_ponto_notavel_1 TEXT, id_ponto_notavel_2 INT, sg_ponto_notavel_2 VARCHAR(100),
  ds_ponto_notavel_2 TEXT, id_proprietario INT, sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT,
  sg_regiao VARCHAR(100), ds_regiao TEXT, id_subestacao INT, sg_subestacao VARCHAR(100), ds_subestacao TEXT,
  id_tipo_bypass INT, sg_tipo_bypass VARCHAR(100), ds_tipo_bypass TEXT, id_tipo_capacidade_elo_fusivel INT,
  sg_tipo_capacidade_elo_fusivel VARCHAR(100), ds_tipo_capacidade_elo_fusivel TEXT, id_tipo_classe_tensao INT,
  ds_tipo_classe_tensao TEXT, vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_corrente INT, ds_tipo_corrente TEXT,
  vl_tipo_corrente DECIMAL(15,4), id_tipo_fase_conexao INT, sg_tipo_fase_conexao VARCHAR(100),
  ds_tipo_fase_conexao TEXT, id_tipo_meio_isolante INT, sg_tipo_meio_isolante VARCHAR(100),
  ds_tipo_meio_isolante TEXT, nr_placa VARCHAR(100), posicao_1 INT, posicao_2 INT, qt_fases INT, t_fixar TINYINT(1) DEFAULT 0,
  t_nox DOUBLE, t_noy DOUBLE, id_un_seccionador_pai INT, padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1,
  dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT, ds_usuario VARCHAR(255),
  data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro de Unidade Seccionador';
CREATE TABLE IF NOT EXISTS un_seccionador_del (
  id INT PRIMARY KEY, id_capacidade_elo_fusivel INT, sg_capacidade_elo_fusivel VARCHAR(100),
  ds_capacidade_elo_fusivel TEXT, id_classe_tensao INT, ds_classe_tensao TEXT, vl_classe_tensao DECIMAL(15,4),
  id_interrupcao_assimetrica INT, ds_interrupcao_assimetrica TEXT, vl_interrupcao_assimetrica DECIMAL(15,4),
  id_meio_isolante INT, sg_meio_isolante VARCHAR(100), ds_meio_isolante TEXT, id_tipo_bypass INT,
  sg_tipo_bypass VARCHAR(100), ds_tipo_bypass TEXT, id_tipo_capacidade_elo_fusivel INT,
  sg_tipo_capacidade_elo_fusivel VARCHAR(100), ds_tipo_capacidade_elo_fusivel TEXT, id_tipo_classe_tensao INT,
  ds_tipo_classe_tensao TEXT, vl_tipo_classe_tensao DECIMAL(15,4), id_tipo_controle INT,
  sg_tipo_controle VARCHAR(100), ds_tipo_controle TEXT, id_tipo_corrente INT, ds_tipo_corrente TEXT,
  vl_tipo_corrente DECIMAL(15,4), id_tipo_fase_conexao INT, sg_tipo_fase_conexao VARCHAR(100),
  ds_tipo_fase_conexao TEXT, id_tipo_meio_isolante INT, sg_tipo_meio_isolante VARCHAR(100),
  ds_tipo_meio_isolante TEXT, qt_fases INT
) COMMENT='Cadastro de Unidade Seccionador - Dados Elétricos';
CREATE TABLE IF NOT EXISTS un_seccionador_dlo (
  id INT PRIMARY KEY, id_alimentador INT, sg_alimentador VARCHAR(100), ds_alimentador TEXT, id_conjunto_eletrico INT,
  sg_conjunto_eletrico VARCHAR(100), ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100),
  ds_distribuidora TEXT, id_ponto_notavel INT, sg_ponto_notavel VARCHAR(100), ds_ponto_notavel TEXT,
  id_ponto_notavel_1 INT, sg_ponto_notavel_1 VARCHAR(100), ds_ponto_notavel_1 TEXT, id_ponto_notavel_2 INT,
  sg_ponto_notavel_2 VARCHAR(100), ds_ponto_notavel_2 TEXT, id_proprietario INT, sg_proprietario VARCHAR(100),
  ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT, id_subestacao INT,
  sg_subestacao VARCHAR(100), ds_subestacao TEXT, nr_placa VARCHAR(100), posicao_1 INT, posicao_2 INT
) COMMENT='Cadastro de Unidade Seccionador - Dados de Localização';
CREATE TABLE IF NOT EXISTS un_transformador (
  id INT AUTO_INCREMENT PRIMARY KEY, descricao TEXT, arquivo_simbologia TEXT,
  banco_transformador TINYINT(1) DEFAULT 0, corta_circuito TINYINT(1) DEFAULT 0, d_angulo DOUBLE,
  dt_instalacao DATETIME, f_nox DOUBLE, f_noy DOUBLE, id_antigo VARCHAR(100), id_situacao INT,
  sg_situacao VARCHAR(100), ds_situacao TEXT, id_situacao_un_transformador INT,
  sg_situacao_un_transformador VARCHAR(100), ds_situacao_un_transformador TEXT, id_tipo_configuracao INT,
  sg_tipo_configuracao VARCHAR(100), ds_tipo_configuracao TEXT, id_tipo_configuracao_circuito INT,
  sg_tipo_configuracao_circuito VARCHAR(100), ds_tipo_configuracao_circuito TEXT, id_tipo_posto INT,
  sg_tipo_posto VARCHAR(100), ds_tipo_posto TEXT, id_tipo_posto_transformacao INT,
  sg_tipo_posto_transformacao VARCHAR(100), ds_tipo_posto_transformacao TEXT, id_tipo_transformador INT,
  sg_tipo_transformador VARCHAR(100), ds_tipo_transformador TEXT, id_tipo_unidade INT, sg_tipo_unidade VARCHAR(100),
  ds_tipo_unidade TEXT, id_tipo_unidade_transformador INT, sg_tipo_unidade_transformador VARCHAR(100),
  ds_tipo_unidade_transformador TEXT, indice_termico DECIMAL(15,4), instalacao TEXT, mrt TINYINT(1) DEFAULT 0,
  t_angulo DOUBLE, texto TEXT, u_angulo DOUBLE, vl_r_at_primaria DECIMAL(15,4), vl_r_at_secundaria DECIMAL(15,4),
  vl_x_at_primaria DECIMAL(15,4), vl_x_at_secundaria DECIMAL(15,4), carregamento_fim DATETIME,
  carregamento_ini DATETIME, cia TINYINT(1) DEFAULT 0, d_fixar TINYINT(1) DEFAULT 0, d_nox DOUBLE, d_noy DOUBLE,
  dt_desativacao DATETIME, id_alimentador INT, sg_alimentador VARCHAR(100), ds_alimentador TEXT,
  id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(100), ds_conjunto_eletrico TEXT, id_distribuidora INT,
  sg_distribuidora VARCHAR(100), ds_distribuidora TEXT, id_interrupcao_assimetrica INT,
  ds_interrupcao_assimetrica TEXT, vl_interrupcao_assimetrica DECIMAL(15,4), id_ponto_notavel INT,
  sg_ponto_notavel VARCHAR(100), ds_ponto_notavel TEXT, id_proprietario INT, sg_proprietario VARCHAR(100),
  ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100), ds_regiao TEXT, id_subestacao INT,
  sg_subestacao VARCHAR(100), ds_subestacao TEXT, id_tipo_capacidade_elo_fusivel INT,
  sg_tipo_capacidade_elo_fusivel VARCHAR(100), ds_tipo_capacidade_elo_fusivel TEXT, id_tipo_corrente INT,
  ds_tipo_corrente TEXT, vl_tipo_corrente DECIMAL(15,4), id_tipo_fase_conexao_primaria INT,
  sg_tipo_fase_conexao_primaria VARCHAR(100), ds_tipo_fase_conexao_primaria TEXT,
  id_tipo_fase_conexao_secundaria INT, sg_tipo_fase_conexao_secundaria VARCHAR(100),
  ds_tipo_fase_conexao_secundaria TEXT, id_tipo_fase_conexao_terciaria INT,
  sg_tipo_fase_conexao_terciaria VARCHAR(100), ds_tipo_fase_conexao_terciaria TEXT,
  id_tipo_ligacao_interna_transformador INT, sg_tipo_ligacao_interna_transformador VARCHAR(100),
  ds_tipo_ligacao_interna_transformador TEXT, id_tipo_potencia_aparente INT, ds_tipo_potencia_aparente TEXT,
  vl_tipo_potencia_aparente DECIMAL(15,4), id_un_seccionador INT, ds_un_seccionador TEXT, in_un_seccionador TEXT,
  nr_placa VARCHAR(100), posicao INT, qt_fases INT, t_fixar TINYINT(1) DEFAULT 0, t_nox DOUBLE, t_noy DOUBLE,
  x1 VARCHAR(1), x2 VARCHAR(1), x3 VARCHAR(1), id_tipo_tensao_secundaria INT, padrao TINYINT(1) DEFAULT 0,
  ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP, id_usuario INT,
  ds_usuario VARCHAR(255), data_hora_usuario DATETIME, KEY (id_antigo)
) COMMENT='Cadastro de Unidade Transformador';
CREATE TABLE IF NOT EXISTS un_transformador_del (
  id INT PRIMARY KEY, id_capacidade_elo_fusivel INT, sg_capacidade_elo_fusivel VARCHAR(100),
  ds_capacidade_elo_fusivel TEXT, id_fase_primaria INT, sg_fase_primaria VARCHAR(100), ds_fase_primaria TEXT,
  id_fase_secundaria INT, sg_fase_secundaria VARCHAR(100), ds_fase_secundaria TEXT, id_fase_terciaria INT,
  sg_fase_terciaria VARCHAR(100), ds_fase_terciaria TEXT, id_interrupcao_assimetrica INT,
  ds_interrupcao_assimetrica TEXT, vl_interrupcao_assimetrica DECIMAL(15,4), id_potencia_nominal INT,
  ds_potencia_nominal TEXT, vl_potencia_nominal DECIMAL(15,4), id_tipo_capacidade_elo_fusivel INT,
  sg_tipo_capacidade_elo_fusivel VARCHAR(100), ds_tipo_capacidade_elo_fusivel TEXT, id_tipo_corrente INT,
  ds_tipo_corrente TEXT, vl_tipo_corrente DECIMAL(15,4), id_tipo_fase_conexao_primaria INT,
  sg_tipo_fase_conexao_primaria VARCHAR(100), ds_tipo_fase_conexao_primaria TEXT,
  id_tipo_fase_conexao_secundaria INT, sg_tipo_fase_conexao_secundaria VARCHAR(100),
  ds_tipo_fase_conexao_secundaria TEXT, id_tipo_fase_conexao_terciaria INT,
  sg_tipo_fase_conexao_terciaria VARCHAR(100), ds_tipo_fase_conexao_terciaria TEXT, id_tipo_ligacao_interna INT,
  sg_tipo_ligacao_interna VARCHAR(100), ds_tipo_ligacao_interna TEXT, id_tipo_ligacao_interna_transformador INT,
  sg_tipo_ligacao_interna_transformador VARCHAR(100), ds_tipo_ligacao_interna_transformador TEXT,
  id_tipo_potencia_aparente INT, ds_tipo_potencia_aparente TEXT, vl_tipo_potencia_aparente DECIMAL(15,4),
  indice_termico DECIMAL(15,4), qt_fases INT, vl_r_at_primaria DECIMAL(15,4), vl_r_at_secundaria DECIMAL(15,4),
  vl_x_at_primaria DECIMAL(15,4), vl_x_at_secundaria DECIMAL(15,4), x1 VARCHAR(1), x2 VARCHAR(1),
  x3 VARCHAR(1)
) COMMENT='Cadastro de Unidade Transformador - Dados Elétricos';
CREATE TABLE IF NOT EXISTS un_transformador_dlo (
  id INT PRIMARY KEY, id_alimentador INT, sg_alimentador VARCHAR(100), ds_alimentador TEXT, id_conjunto_eletrico INT,
  sg_conjunto_eletrico VARCHAR(100), ds_conjunto_eletrico TEXT, id_distribuidora INT, sg_distribuidora VARCHAR(100),
  ds_distribuidora TEXT, id_ponto_notavel INT, sg_ponto_notavel VARCHAR(100), ds_ponto_notavel TEXT,
  id_proprietario INT, sg_proprietario VARCHAR(100), ds_proprietario TEXT, id_regiao INT, sg_regiao VARCHAR(100),
  ds_regiao TEXT, id_subestacao INT, sg_subestacao VARCHAR(100), ds_subestacao TEXT, id_un_seccionador INT,
  ds_un_seccionador TEXT, in_un_seccionador TEXT, nr_placa VARCHAR(100), posicao INT
) COMMENT='Cadastro de Unidade Transformador - Dados de Localização';
CREATE TABLE IF NOT EXISTS usuario (
  id INT AUTO_INCREMENT PRIMARY KEY, login VARCHAR(100), nome TEXT, rule_remove VARCHAR(100),
  padrao TINYINT(1) DEFAULT 0, ativo TINYINT(1) DEFAULT 1, dt_cadastro DATETIME DEFAULT CURRENT_TIMESTAMP,
  id_usuario INT, ds_usuario VARCHAR(255), data_hora_usuario DATETIME
) COMMENT='Cadastro de Usuário';

-- Registration windows named *_Equipamento_Medidor (Me.Name) edit the *_eq_medidor tables.
CREATE OR REPLACE VIEW grandeza_medida_equipamento_medidor AS SELECT * FROM grandeza_medida_eq_medidor;
CREATE OR REPLACE VIEW modulo_corte_equipamento_medidor AS SELECT * FROM modulo_corte_eq_medidor;

-- What a first start needs: the company row, the first user and his collaborator record (movement windows ask for it).
INSERT IGNORE INTO empresa (id, sigla, descricao, uf) VALUES (1, 'EMPRESA', 'Empresa', '');
INSERT IGNORE INTO usuario (id, login, nome, rule_remove) VALUES (1, 'admin', 'Administrador', '*');
INSERT IGNORE INTO colaborador (id, id_user, descricao) VALUES (1, 1, 'Administrador');

-- The fixed ids of situations, positions and movement types the movement rules use (Falcon_Dic Mod_Business_Rules).
INSERT IGNORE INTO situacao_eq_medidor (id, sigla, descricao) VALUES (1, 'INS', 'Instalado'), (2, 'ALM', 'Almoxarifado/Reserva'), (3, 'DES', 'Desativado'), (4, 'RET', 'Retirado'),
  (5, 'CON', 'Em construção'), (6, 'PRJ', 'Projeto');
INSERT IGNORE INTO situacao_alimentador (id, sigla, descricao) SELECT id, sigla, descricao FROM situacao_eq_medidor;
INSERT IGNORE INTO situacao_barramento (id, sigla, descricao) SELECT id, sigla, descricao FROM situacao_eq_medidor;
INSERT IGNORE INTO situacao_conjunto_medicao (id, sigla, descricao) SELECT id, sigla, descricao FROM situacao_eq_medidor;
INSERT IGNORE INTO situacao_eq_compensador_reativo (id, sigla, descricao) SELECT id, sigla, descricao FROM situacao_eq_medidor;
INSERT IGNORE INTO situacao_eq_regulador (id, sigla, descricao) SELECT id, sigla, descricao FROM situacao_eq_medidor;
INSERT IGNORE INTO situacao_eq_seccionador (id, sigla, descricao) SELECT id, sigla, descricao FROM situacao_eq_medidor;
INSERT IGNORE INTO situacao_eq_transformador (id, sigla, descricao) SELECT id, sigla, descricao FROM situacao_eq_medidor;
INSERT IGNORE INTO situacao_ponto_iluminacao (id, sigla, descricao) SELECT id, sigla, descricao FROM situacao_eq_medidor;
INSERT IGNORE INTO situacao_ponto_notavel (id, sigla, descricao) SELECT id, sigla, descricao FROM situacao_eq_medidor;
INSERT IGNORE INTO situacao_segmento_baixa_tensao (id, sigla, descricao) SELECT id, sigla, descricao FROM situacao_eq_medidor;
INSERT IGNORE INTO situacao_segmento_media_tensao (id, sigla, descricao) SELECT id, sigla, descricao FROM situacao_eq_medidor;
INSERT IGNORE INTO situacao_subestacao (id, sigla, descricao) SELECT id, sigla, descricao FROM situacao_eq_medidor;
INSERT IGNORE INTO situacao_un_compensador_reativo (id, sigla, descricao) SELECT id, sigla, descricao FROM situacao_eq_medidor;
INSERT IGNORE INTO situacao_un_regulador (id, sigla, descricao) SELECT id, sigla, descricao FROM situacao_eq_medidor;
INSERT IGNORE INTO situacao_un_seccionador (id, sigla, descricao) SELECT id, sigla, descricao FROM situacao_eq_medidor;
INSERT IGNORE INTO situacao_un_transformador (id, sigla, descricao) SELECT id, sigla, descricao FROM situacao_eq_medidor;
INSERT IGNORE INTO situacao_ramal_ligacao (id, sigla, descricao) SELECT id, sigla, descricao FROM situacao_eq_medidor WHERE id <> 2;
INSERT IGNORE INTO situacao_ramal_ligacao (id, sigla, descricao) VALUES (2, 'SVI', 'Sem vínculo'), (7, 'INE', 'Inexistente');
INSERT IGNORE INTO situacao_un_consumidor (id, sigla, descricao) VALUES (1, 'LIG', 'Ligada'), (2, 'DSL', 'Desligada'),
  (3, 'DST', 'Desligada temporariamente');
INSERT IGNORE INTO posicao_un_consumidor (id, sigla, descricao) VALUES (1, 'LIG', 'Em ligação'), (2, 'DSL', 'Em desligamento'),
  (3, 'PEN', 'Ponto pendente');
INSERT IGNORE INTO posicao_eq_seccionador (id, sigla, descricao) VALUES (1, 'INS', 'Instalado'), (2, 'PRV', 'Previsão de instalação'),
  (3, 'ALM', 'Almoxarifado');
INSERT IGNORE INTO posicao_eq_transformador (id, sigla, descricao) SELECT id, sigla, descricao FROM posicao_eq_seccionador;
INSERT IGNORE INTO situacao_projeto (id, sigla, descricao) VALUES (1, 'INC', 'Incluído');
INSERT IGNORE INTO tipo_situacao_dmv (id, sigla, descricao) VALUES (1, 'INC', 'Incluído'), (2, 'EST', 'Estornado');
INSERT IGNORE INTO tipo_pnt_movimento (id, sigla, descricao) VALUES (1, 'OBR', 'Obra'), (2, 'EMG', 'Emergência'), (3, 'PRJ', 'Projeto');
INSERT IGNORE INTO tipo_eq_movimento (id, sigla, descricao) VALUES (1, 'INS', 'Instalação'), (2, 'RET', 'Retirada'),
  (3, 'RTD', 'Retirada com desativação');
INSERT IGNORE INTO tipo_grupo_tensao (id, sigla, descricao) VALUES (1, 'MT', 'Média tensão'), (2, 'BT', 'Baixa tensão');

-- Views the code reads directly: the table with its extension data (table values first).
CREATE OR REPLACE VIEW vw_eq_compensador_reativo AS SELECT
  a.id, a.descricao, a.abertura_carga, a.id_antigo, a.id_antigo_un_compensador_reativo,
  a.id_posicao_eq_compensador_reativo, a.sg_posicao_eq_compensador_reativo, a.ds_posicao_eq_compensador_reativo,
  a.id_situacao_eq_compensador_reativo, a.sg_situacao_eq_compensador_reativo, a.ds_situacao_eq_compensador_reativo,
  a.id_tipo_compensador_reativo, a.sg_tipo_compensador_reativo, a.ds_tipo_compensador_reativo, a.id_tipo_controle,
  a.sg_tipo_controle, a.ds_tipo_controle, a.id_tipo_eq_compensador_reativo, a.sg_tipo_eq_compensador_reativo,
  a.ds_tipo_eq_compensador_reativo, a.id_tipo_instalacao, a.sg_tipo_instalacao, a.ds_tipo_instalacao,
  a.id_un_compensador_reativo, a.ds_un_compensador_reativo, a.in_un_compensador_reativo, a.tempo_religamento,
  IFNULL(a.a1, pat.a1) a1, IFNULL(a.a2, pat.a2) a2, IFNULL(a.a3, pat.a3) a3, IFNULL(a.a4, pat.a4) a4,
  IFNULL(a.a5, pat.a5) a5, IFNULL(a.a6, pat.a6) a6, IFNULL(a.cm, pat.cm) cm, IFNULL(a.ds_a1, pat.ds_a1) ds_a1,
  IFNULL(a.ds_a2, pat.ds_a2) ds_a2, IFNULL(a.ds_a3, pat.ds_a3) ds_a3, IFNULL(a.ds_a4, pat.ds_a4) ds_a4,
  IFNULL(a.ds_a5, pat.ds_a5) ds_a5, IFNULL(a.ds_a6, pat.ds_a6) ds_a6, IFNULL(a.ds_cm, pat.ds_cm) ds_cm,
  IFNULL(a.ds_sc, pat.ds_sc) ds_sc, IFNULL(a.ds_ti, pat.ds_ti) ds_ti, IFNULL(a.ds_tuc, pat.ds_tuc) ds_tuc,
  IFNULL(a.ds_uar, pat.ds_uar) ds_uar, IFNULL(a.dt_compra, dlo.dt_compra) dt_compra,
  IFNULL(a.dt_desativacao, pat.dt_desativacao) dt_desativacao,
  IFNULL(a.dt_fabricacao, dlo.dt_fabricacao) dt_fabricacao,
  IFNULL(a.dt_imobilizacao, pat.dt_imobilizacao) dt_imobilizacao,
  IFNULL(a.dt_inspencao, dlo.dt_inspencao) dt_inspencao, IFNULL(a.dt_instalacao, dlo.dt_instalacao) dt_instalacao,
  IFNULL(a.dt_manutencao, dlo.dt_manutencao) dt_manutencao,
  IFNULL(a.dt_movimentacao, dlo.dt_movimentacao) dt_movimentacao, a.dt_retirado,
  IFNULL(a.id_alimentador, dlo.id_alimentador) id_alimentador,
  IFNULL(a.sg_alimentador, dlo.sg_alimentador) sg_alimentador,
  IFNULL(a.ds_alimentador, dlo.ds_alimentador) ds_alimentador,
  IFNULL(a.id_conjunto_eletrico, dlo.id_conjunto_eletrico) id_conjunto_eletrico,
  IFNULL(a.sg_conjunto_eletrico, dlo.sg_conjunto_eletrico) sg_conjunto_eletrico,
  IFNULL(a.ds_conjunto_eletrico, dlo.ds_conjunto_eletrico) ds_conjunto_eletrico,
  IFNULL(a.id_distribuidora, dlo.id_distribuidora) id_distribuidora,
  IFNULL(a.sg_distribuidora, dlo.sg_distribuidora) sg_distribuidora,
  IFNULL(a.ds_distribuidora, dlo.ds_distribuidora) ds_distribuidora,
  IFNULL(a.id_fabricante, dlo.id_fabricante) id_fabricante, IFNULL(a.sg_fabricante, dlo.sg_fabricante) sg_fabricante,
  IFNULL(a.ds_fabricante, dlo.ds_fabricante) ds_fabricante,
  IFNULL(a.id_material_almox, dlo.id_material_almox) id_material_almox,
  IFNULL(a.ds_material_almox, dlo.ds_material_almox) ds_material_almox,
  IFNULL(a.id_proprietario, dlo.id_proprietario) id_proprietario,
  IFNULL(a.sg_proprietario, dlo.sg_proprietario) sg_proprietario,
  IFNULL(a.ds_proprietario, dlo.ds_proprietario) ds_proprietario, IFNULL(a.id_regiao, dlo.id_regiao) id_regiao,
  a.sg_regiao, a.ds_regiao, IFNULL(a.id_subestacao, dlo.id_subestacao) id_subestacao,
  IFNULL(a.sg_subestacao, dlo.sg_subestacao) sg_subestacao, IFNULL(a.ds_subestacao, dlo.ds_subestacao) ds_subestacao,
  IFNULL(a.id_tipo_capacidade_elo_fusivel, del.id_tipo_capacidade_elo_fusivel) id_tipo_capacidade_elo_fusivel,
  IFNULL(a.sg_tipo_capacidade_elo_fusivel, del.sg_tipo_capacidade_elo_fusivel) sg_tipo_capacidade_elo_fusivel,
  IFNULL(a.ds_tipo_capacidade_elo_fusivel, del.ds_tipo_capacidade_elo_fusivel) ds_tipo_capacidade_elo_fusivel,
  IFNULL(a.id_tipo_classe_tensao, del.id_tipo_classe_tensao) id_tipo_classe_tensao,
  IFNULL(a.ds_tipo_classe_tensao, del.ds_tipo_classe_tensao) ds_tipo_classe_tensao,
  IFNULL(a.vl_tipo_classe_tensao, del.vl_tipo_classe_tensao) vl_tipo_classe_tensao,
  IFNULL(a.id_tipo_fase_conexao, del.id_tipo_fase_conexao) id_tipo_fase_conexao,
  IFNULL(a.sg_tipo_fase_conexao, del.sg_tipo_fase_conexao) sg_tipo_fase_conexao,
  IFNULL(a.ds_tipo_fase_conexao, del.ds_tipo_fase_conexao) ds_tipo_fase_conexao,
  IFNULL(a.id_tipo_potencia_reativa, del.id_tipo_potencia_reativa) id_tipo_potencia_reativa,
  IFNULL(a.ds_tipo_potencia_reativa, del.ds_tipo_potencia_reativa) ds_tipo_potencia_reativa,
  IFNULL(a.vl_tipo_potencia_reativa, del.vl_tipo_potencia_reativa) vl_tipo_potencia_reativa,
  IFNULL(a.id_tipo_tensao, del.id_tipo_tensao) id_tipo_tensao,
  IFNULL(a.ds_tipo_tensao, del.ds_tipo_tensao) ds_tipo_tensao,
  IFNULL(a.vl_tipo_tensao, del.vl_tipo_tensao) vl_tipo_tensao, IFNULL(a.modelo, dlo.modelo) modelo,
  IFNULL(a.nr_serie, dlo.nr_serie) nr_serie, IFNULL(a.odi, pat.odi) odi, IFNULL(a.qt_fases, del.qt_fases) qt_fases,
  IFNULL(a.sc, pat.sc) sc, IFNULL(a.ti, pat.ti) ti, IFNULL(a.tuc, pat.tuc) tuc, IFNULL(a.uar, pat.uar) uar,
  a.nf_serie, a.padrao, a.ativo, a.dt_cadastro, a.id_usuario, a.ds_usuario, a.data_hora_usuario
FROM eq_compensador_reativo a
  LEFT JOIN eq_compensador_reativo_del del ON del.id = a.id
  LEFT JOIN eq_compensador_reativo_dlo dlo ON dlo.id = a.id
  LEFT JOIN eq_compensador_reativo_pat pat ON pat.id = a.id;
CREATE OR REPLACE VIEW vw_eq_medidor AS SELECT
  a.id, a.sigla, a.descricao, a.ctrl_upd, a.id_antigo, IFNULL(a.id_fabricante, dlo.id_fabricante) id_fabricante,
  a.sg_fabricante, a.ds_fabricante, a.id_grandeza_medida_eq_medidor, a.sg_grandeza_medida_eq_medidor,
  a.ds_grandeza_medida_eq_medidor, IFNULL(a.id_material_almox, dlo.id_material_almox) id_material_almox,
  a.ds_material_almox, a.id_medicao, a.id_modulo_corte_eq_medidor, a.sg_modulo_corte_eq_medidor,
  a.ds_modulo_corte_eq_medidor, a.id_modulo_display_eq_medidor, a.sg_modulo_display_eq_medidor,
  a.ds_modulo_display_eq_medidor, IFNULL(a.id_proprietario, dlo.id_proprietario) id_proprietario, a.sg_proprietario,
  a.ds_proprietario, a.id_situacao_eq_medidor, a.sg_situacao_eq_medidor, a.ds_situacao_eq_medidor,
  a.id_tipo_comunicacao_eq_medidor, a.sg_tipo_comunicacao_eq_medidor, a.ds_tipo_comunicacao_eq_medidor,
  IFNULL(a.id_tipo_corrente_maxima, del.id_tipo_corrente_maxima) id_tipo_corrente_maxima, a.ds_tipo_corrente_maxima,
  a.vl_tipo_corrente_maxima,
  IFNULL(a.id_tipo_corrente_nominal, del.id_tipo_corrente_nominal) id_tipo_corrente_nominal,
  IFNULL(a.ds_tipo_corrente_nominal, del.ds_tipo_corrente_nominal) ds_tipo_corrente_nominal,
  a.vl_tipo_corrente_nominal, a.id_tipo_eq_medidor, a.sg_tipo_eq_medidor, a.ds_tipo_eq_medidor,
  IFNULL(a.id_tipo_fase_conexao, del.id_tipo_fase_conexao) id_tipo_fase_conexao, a.sg_tipo_fase_conexao,
  a.ds_tipo_fase_conexao, IFNULL(a.id_tipo_fases_polos, del.id_tipo_fases_polos) id_tipo_fases_polos,
  IFNULL(a.sg_tipo_fases_polos, del.sg_tipo_fases_polos) sg_tipo_fases_polos, a.ds_tipo_fases_polos,
  a.id_tipo_instalacao, a.sg_tipo_instalacao, a.ds_tipo_instalacao,
  IFNULL(a.id_tipo_tensao, del.id_tipo_tensao) id_tipo_tensao,
  IFNULL(a.ds_tipo_tensao, del.ds_tipo_tensao) ds_tipo_tensao, a.vl_tipo_tensao, a.id_tipo_unidade,
  a.sg_tipo_unidade, a.ds_tipo_unidade, a.novo_medicao, IFNULL(a.a1, pat.a1) a1, IFNULL(a.a2, pat.a2) a2,
  IFNULL(a.a3, pat.a3) a3, IFNULL(a.a4, pat.a4) a4, IFNULL(a.a5, pat.a5) a5, IFNULL(a.a6, pat.a6) a6,
  IFNULL(a.cm, pat.cm) cm, IFNULL(a.constante, del.constante) constante,
  IFNULL(a.constante_kvar_fp, del.constante_kvar_fp) constante_kvar_fp,
  IFNULL(a.constante_kvar_p, del.constante_kvar_p) constante_kvar_p,
  IFNULL(a.constante_kvarh_fp, del.constante_kvarh_fp) constante_kvarh_fp,
  IFNULL(a.constante_kvarh_p, del.constante_kvarh_p) constante_kvarh_p,
  IFNULL(a.constante_kw_fp, del.constante_kw_fp) constante_kw_fp,
  IFNULL(a.constante_kw_p, del.constante_kw_p) constante_kw_p,
  IFNULL(a.constante_kwh_fp, del.constante_kwh_fp) constante_kwh_fp,
  IFNULL(a.constante_kwh_i, del.constante_kwh_i) constante_kwh_i,
  IFNULL(a.constante_kwh_p, del.constante_kwh_p) constante_kwh_p, IFNULL(a.digital, dlo.digital) digital,
  IFNULL(a.ds_a1, pat.ds_a1) ds_a1, IFNULL(a.ds_a2, pat.ds_a2) ds_a2, IFNULL(a.ds_a3, pat.ds_a3) ds_a3,
  IFNULL(a.ds_a4, pat.ds_a4) ds_a4, IFNULL(a.ds_a5, pat.ds_a5) ds_a5, IFNULL(a.ds_a6, pat.ds_a6) ds_a6,
  IFNULL(a.ds_cm, pat.ds_cm) ds_cm, IFNULL(a.ds_sc, pat.ds_sc) ds_sc, IFNULL(a.ds_ti, pat.ds_ti) ds_ti,
  IFNULL(a.ds_tuc, pat.ds_tuc) ds_tuc, IFNULL(a.ds_uar, pat.ds_uar) ds_uar,
  IFNULL(a.dt_afericao, dlo.dt_afericao) dt_afericao, IFNULL(a.dt_compra, dlo.dt_compra) dt_compra,
  IFNULL(a.dt_desativacao, pat.dt_desativacao) dt_desativacao,
  IFNULL(a.dt_fabricacao, dlo.dt_fabricacao) dt_fabricacao,
  IFNULL(a.dt_imobilizacao, pat.dt_imobilizacao) dt_imobilizacao,
  IFNULL(a.dt_inspencao, dlo.dt_inspencao) dt_inspencao, IFNULL(a.dt_instalacao, dlo.dt_instalacao) dt_instalacao,
  IFNULL(a.dt_movimentacao, dlo.dt_movimentacao) dt_movimentacao, IFNULL(a.dt_retirado, dlo.dt_retirado) dt_retirado,
  IFNULL(a.id_alimentador, dlo.id_alimentador) id_alimentador, a.sg_alimentador, a.ds_alimentador,
  IFNULL(a.id_conjunto_eletrico, dlo.id_conjunto_eletrico) id_conjunto_eletrico, a.sg_conjunto_eletrico,
  a.ds_conjunto_eletrico, IFNULL(a.id_distribuidora, dlo.id_distribuidora) id_distribuidora, a.sg_distribuidora,
  a.ds_distribuidora, IFNULL(a.id_regiao, dlo.id_regiao) id_regiao, a.sg_regiao, a.ds_regiao,
  IFNULL(a.id_subestacao, dlo.id_subestacao) id_subestacao, a.sg_subestacao, a.ds_subestacao,
  IFNULL(a.modelo, dlo.modelo) modelo, IFNULL(a.novo_medicao_del, del.novo_medicao_del) novo_medicao_del,
  IFNULL(a.novo_medicao_dlo, dlo.novo_medicao_dlo) novo_medicao_dlo, IFNULL(a.nr_digitos, dlo.nr_digitos) nr_digitos,
  IFNULL(a.nr_serie, dlo.nr_serie) nr_serie, IFNULL(a.odi, pat.odi) odi, IFNULL(a.sc, pat.sc) sc,
  IFNULL(a.ti, pat.ti) ti, IFNULL(a.tuc, pat.tuc) tuc, IFNULL(a.uar, pat.uar) uar, a.padrao, a.ativo, a.dt_cadastro,
  a.id_usuario, a.ds_usuario, a.data_hora_usuario
FROM eq_medidor a
  LEFT JOIN eq_medidor_del del ON del.id = a.id
  LEFT JOIN eq_medidor_dlo dlo ON dlo.id = a.id
  LEFT JOIN eq_medidor_pat pat ON pat.id = a.id;
CREATE OR REPLACE VIEW vw_eq_regulador AS SELECT
  a.id, a.descricao, a.id_antigo, a.id_antigo_un_regulador, a.id_posicao_eq_regulador, a.sg_posicao_eq_regulador,
  a.ds_posicao_eq_regulador, a.id_situacao_eq_regulador, a.sg_situacao_eq_regulador, a.ds_situacao_eq_regulador,
  a.id_tipo_eq_regulador, a.sg_tipo_eq_regulador, a.ds_tipo_eq_regulador, a.id_tipo_instalacao, a.sg_tipo_instalacao,
  a.ds_tipo_instalacao, a.id_un_regulador, a.ds_un_regulador, a.in_un_regulador, IFNULL(a.a1, pat.a1) a1,
  IFNULL(a.a2, pat.a2) a2, IFNULL(a.a3, pat.a3) a3, IFNULL(a.a4, pat.a4) a4, IFNULL(a.a5, pat.a5) a5,
  IFNULL(a.a6, pat.a6) a6, IFNULL(a.cm, pat.cm) cm, IFNULL(a.ds_a1, pat.ds_a1) ds_a1,
  IFNULL(a.ds_a2, pat.ds_a2) ds_a2, IFNULL(a.ds_a3, pat.ds_a3) ds_a3, IFNULL(a.ds_a4, pat.ds_a4) ds_a4,
  IFNULL(a.ds_a5, pat.ds_a5) ds_a5, IFNULL(a.ds_a6, pat.ds_a6) ds_a6, IFNULL(a.ds_cm, pat.ds_cm) ds_cm,
  IFNULL(a.ds_sc, pat.ds_sc) ds_sc, IFNULL(a.ds_ti, pat.ds_ti) ds_ti, IFNULL(a.ds_tuc, pat.ds_tuc) ds_tuc,
  IFNULL(a.ds_uar, pat.ds_uar) ds_uar, IFNULL(a.dt_compra, dlo.dt_compra) dt_compra,
  IFNULL(a.dt_desativacao, pat.dt_desativacao) dt_desativacao,
  IFNULL(a.dt_fabricacao, dlo.dt_fabricacao) dt_fabricacao,
  IFNULL(a.dt_imobilizacao, pat.dt_imobilizacao) dt_imobilizacao,
  IFNULL(a.dt_inspencao, dlo.dt_inspencao) dt_inspencao, IFNULL(a.dt_instalacao, dlo.dt_instalacao) dt_instalacao,
  IFNULL(a.dt_manutencao, dlo.dt_manutencao) dt_manutencao,
  IFNULL(a.dt_movimentacao, dlo.dt_movimentacao) dt_movimentacao, a.dt_retirado,
  IFNULL(a.id_alimentador, dlo.id_alimentador) id_alimentador,
  IFNULL(a.sg_alimentador, dlo.sg_alimentador) sg_alimentador,
  IFNULL(a.ds_alimentador, dlo.ds_alimentador) ds_alimentador,
  IFNULL(a.id_conjunto_eletrico, dlo.id_conjunto_eletrico) id_conjunto_eletrico,
  IFNULL(a.sg_conjunto_eletrico, dlo.sg_conjunto_eletrico) sg_conjunto_eletrico,
  IFNULL(a.ds_conjunto_eletrico, dlo.ds_conjunto_eletrico) ds_conjunto_eletrico,
  IFNULL(a.id_distribuidora, dlo.id_distribuidora) id_distribuidora,
  IFNULL(a.sg_distribuidora, dlo.sg_distribuidora) sg_distribuidora,
  IFNULL(a.ds_distribuidora, dlo.ds_distribuidora) ds_distribuidora,
  IFNULL(a.id_fabricante, dlo.id_fabricante) id_fabricante, IFNULL(a.sg_fabricante, dlo.sg_fabricante) sg_fabricante,
  IFNULL(a.ds_fabricante, dlo.ds_fabricante) ds_fabricante,
  IFNULL(a.id_material_almox, dlo.id_material_almox) id_material_almox,
  IFNULL(a.ds_material_almox, dlo.ds_material_almox) ds_material_almox,
  IFNULL(a.id_proprietario, dlo.id_proprietario) id_proprietario,
  IFNULL(a.sg_proprietario, dlo.sg_proprietario) sg_proprietario,
  IFNULL(a.ds_proprietario, dlo.ds_proprietario) ds_proprietario, IFNULL(a.id_regiao, dlo.id_regiao) id_regiao,
  a.sg_regiao, a.ds_regiao, IFNULL(a.id_relacao_corrente, del.id_relacao_corrente) id_relacao_corrente,
  IFNULL(a.ds_relacao_corrente, del.ds_relacao_corrente) ds_relacao_corrente,
  IFNULL(a.id_relacao_potencia, del.id_relacao_potencia) id_relacao_potencia,
  IFNULL(a.ds_relacao_potencia, del.ds_relacao_potencia) ds_relacao_potencia,
  IFNULL(a.id_subestacao, dlo.id_subestacao) id_subestacao, IFNULL(a.sg_subestacao, dlo.sg_subestacao) sg_subestacao,
  IFNULL(a.ds_subestacao, dlo.ds_subestacao) ds_subestacao,
  IFNULL(a.id_tipo_classe_tensao, del.id_tipo_classe_tensao) id_tipo_classe_tensao,
  IFNULL(a.ds_tipo_classe_tensao, del.ds_tipo_classe_tensao) ds_tipo_classe_tensao,
  IFNULL(a.vl_tipo_classe_tensao, del.vl_tipo_classe_tensao) vl_tipo_classe_tensao,
  IFNULL(a.id_tipo_corrente, del.id_tipo_corrente) id_tipo_corrente,
  IFNULL(a.ds_tipo_corrente, del.ds_tipo_corrente) ds_tipo_corrente,
  IFNULL(a.vl_tipo_corrente, del.vl_tipo_corrente) vl_tipo_corrente,
  IFNULL(a.id_tipo_fase_conexao_primaria, del.id_tipo_fase_conexao_primaria) id_tipo_fase_conexao_primaria,
  IFNULL(a.sg_tipo_fase_conexao_primaria, del.sg_tipo_fase_conexao_primaria) sg_tipo_fase_conexao_primaria,
  IFNULL(a.ds_tipo_fase_conexao_primaria, del.ds_tipo_fase_conexao_primaria) ds_tipo_fase_conexao_primaria,
  IFNULL(a.id_tipo_fase_conexao_secundaria, del.id_tipo_fase_conexao_secundaria) id_tipo_fase_conexao_secundaria,
  IFNULL(a.sg_tipo_fase_conexao_secundaria, del.sg_tipo_fase_conexao_secundaria) sg_tipo_fase_conexao_secundaria,
  IFNULL(a.ds_tipo_fase_conexao_secundaria, del.ds_tipo_fase_conexao_secundaria) ds_tipo_fase_conexao_secundaria,
  IFNULL(a.id_tipo_fases_polos, del.id_tipo_fases_polos) id_tipo_fases_polos,
  IFNULL(a.sg_tipo_fases_polos, del.sg_tipo_fases_polos) sg_tipo_fases_polos,
  IFNULL(a.ds_tipo_fases_polos, del.ds_tipo_fases_polos) ds_tipo_fases_polos,
  IFNULL(a.id_tipo_potencia_aparente, del.id_tipo_potencia_aparente) id_tipo_potencia_aparente,
  IFNULL(a.ds_tipo_potencia_aparente, del.ds_tipo_potencia_aparente) ds_tipo_potencia_aparente,
  IFNULL(a.vl_tipo_potencia_aparente, del.vl_tipo_potencia_aparente) vl_tipo_potencia_aparente,
  IFNULL(a.modelo, dlo.modelo) modelo, IFNULL(a.nr_serie, dlo.nr_serie) nr_serie, IFNULL(a.odi, pat.odi) odi,
  IFNULL(a.pw_cobre, del.pw_cobre) pw_cobre, IFNULL(a.pw_ferro, del.pw_ferro) pw_ferro,
  IFNULL(a.qt_fases, del.qt_fases) qt_fases, IFNULL(a.sc, pat.sc) sc, IFNULL(a.ti, pat.ti) ti,
  IFNULL(a.tuc, pat.tuc) tuc, IFNULL(a.uar, pat.uar) uar, IFNULL(a.vl_r, del.vl_r) vl_r, a.vl_tr,
  IFNULL(a.vl_xhl, del.vl_xhl) vl_xhl, a.nf_serie, a.padrao, a.ativo, a.dt_cadastro, a.id_usuario, a.ds_usuario,
  a.data_hora_usuario
FROM eq_regulador a
  LEFT JOIN eq_regulador_del del ON del.id = a.id
  LEFT JOIN eq_regulador_dlo dlo ON dlo.id = a.id
  LEFT JOIN eq_regulador_pat pat ON pat.id = a.id;
CREATE OR REPLACE VIEW vw_eq_seccionador AS SELECT
  a.id, a.descricao, a.abertura_carga, a.id_antigo, a.id_antigo_un_compensador_reativo, a.id_antigo_un_regulador,
  a.id_antigo_un_seccionador, a.id_antigo_un_transformador, a.id_posicao, a.sg_posicao, a.ds_posicao,
  a.id_posicao_eq_seccionador, a.sg_posicao_eq_seccionador, a.ds_posicao_eq_seccionador, a.id_relacao_corrente,
  a.ds_relacao_corrente, a.id_situacao, a.sg_situacao, a.ds_situacao, a.id_situacao_eq_seccionador,
  a.sg_situacao_eq_seccionador, a.ds_situacao_eq_seccionador, a.id_tipo_eq_seccionador, a.sg_tipo_eq_seccionador,
  a.ds_tipo_eq_seccionador, a.id_tipo_instalacao, a.sg_tipo_instalacao, a.ds_tipo_instalacao,
  a.id_tipo_local_eq_seccionador, a.sg_tipo_local_eq_seccionador, a.ds_tipo_local_eq_seccionador,
  a.id_tipo_seccionador, a.sg_tipo_seccionador, a.ds_tipo_seccionador, a.id_un_compensador_reativo,
  a.ds_un_compensador_reativo, a.in_un_compensador_reativo, a.id_un_regulador, a.ds_un_regulador, a.in_un_regulador,
  a.id_un_seccionador, a.ds_un_seccionador, a.in_un_seccionador, a.id_un_transformador, a.ds_un_transformador,
  a.in_un_transformador, a.tempo_religamento, IFNULL(a.a1, pat.a1) a1, IFNULL(a.a2, pat.a2) a2,
  IFNULL(a.a3, pat.a3) a3, IFNULL(a.a4, pat.a4) a4, IFNULL(a.a5, pat.a5) a5, IFNULL(a.a6, pat.a6) a6,
  IFNULL(a.cm, pat.cm) cm, IFNULL(a.ds_a1, pat.ds_a1) ds_a1, IFNULL(a.ds_a2, pat.ds_a2) ds_a2,
  IFNULL(a.ds_a3, pat.ds_a3) ds_a3, IFNULL(a.ds_a4, pat.ds_a4) ds_a4, IFNULL(a.ds_a5, pat.ds_a5) ds_a5,
  IFNULL(a.ds_a6, pat.ds_a6) ds_a6, IFNULL(a.ds_cm, pat.ds_cm) ds_cm, IFNULL(a.ds_sc, pat.ds_sc) ds_sc,
  IFNULL(a.ds_ti, pat.ds_ti) ds_ti, IFNULL(a.ds_tuc, pat.ds_tuc) ds_tuc, IFNULL(a.ds_uar, pat.ds_uar) ds_uar,
  IFNULL(a.dt_compra, dlo.dt_compra) dt_compra, IFNULL(a.dt_desativacao, pat.dt_desativacao) dt_desativacao,
  IFNULL(a.dt_fabricacao, dlo.dt_fabricacao) dt_fabricacao,
  IFNULL(a.dt_imobilizacao, pat.dt_imobilizacao) dt_imobilizacao,
  IFNULL(a.dt_inspencao, dlo.dt_inspencao) dt_inspencao, IFNULL(a.dt_instalacao, dlo.dt_instalacao) dt_instalacao,
  IFNULL(a.dt_manutencao, dlo.dt_manutencao) dt_manutencao,
  IFNULL(a.dt_movimentacao, dlo.dt_movimentacao) dt_movimentacao, a.dt_retirado,
  IFNULL(a.id_alimentador, dlo.id_alimentador) id_alimentador,
  IFNULL(a.sg_alimentador, dlo.sg_alimentador) sg_alimentador,
  IFNULL(a.ds_alimentador, dlo.ds_alimentador) ds_alimentador,
  IFNULL(a.id_conjunto_eletrico, dlo.id_conjunto_eletrico) id_conjunto_eletrico,
  IFNULL(a.sg_conjunto_eletrico, dlo.sg_conjunto_eletrico) sg_conjunto_eletrico,
  IFNULL(a.ds_conjunto_eletrico, dlo.ds_conjunto_eletrico) ds_conjunto_eletrico,
  IFNULL(a.id_distribuidora, dlo.id_distribuidora) id_distribuidora,
  IFNULL(a.sg_distribuidora, dlo.sg_distribuidora) sg_distribuidora,
  IFNULL(a.ds_distribuidora, dlo.ds_distribuidora) ds_distribuidora,
  IFNULL(a.id_fabricante, dlo.id_fabricante) id_fabricante, IFNULL(a.sg_fabricante, dlo.sg_fabricante) sg_fabricante,
  IFNULL(a.ds_fabricante, dlo.ds_fabricante) ds_fabricante,
  IFNULL(a.id_interrupcao_assimetrica, del.id_interrupcao_assimetrica) id_interrupcao_assimetrica,
  IFNULL(a.ds_interrupcao_assimetrica, del.ds_interrupcao_assimetrica) ds_interrupcao_assimetrica,
  IFNULL(a.vl_interrupcao_assimetrica, del.vl_interrupcao_assimetrica) vl_interrupcao_assimetrica,
  IFNULL(a.id_material_almox, dlo.id_material_almox) id_material_almox,
  IFNULL(a.ds_material_almox, dlo.ds_material_almox) ds_material_almox,
  IFNULL(a.id_proprietario, dlo.id_proprietario) id_proprietario,
  IFNULL(a.sg_proprietario, dlo.sg_proprietario) sg_proprietario,
  IFNULL(a.ds_proprietario, dlo.ds_proprietario) ds_proprietario, IFNULL(a.id_regiao, dlo.id_regiao) id_regiao,
  a.sg_regiao, a.ds_regiao, IFNULL(a.id_subestacao, dlo.id_subestacao) id_subestacao,
  IFNULL(a.sg_subestacao, dlo.sg_subestacao) sg_subestacao, IFNULL(a.ds_subestacao, dlo.ds_subestacao) ds_subestacao,
  IFNULL(a.id_tipo_capacidade_elo_fusivel, del.id_tipo_capacidade_elo_fusivel) id_tipo_capacidade_elo_fusivel,
  IFNULL(a.sg_tipo_capacidade_elo_fusivel, del.sg_tipo_capacidade_elo_fusivel) sg_tipo_capacidade_elo_fusivel,
  IFNULL(a.ds_tipo_capacidade_elo_fusivel, del.ds_tipo_capacidade_elo_fusivel) ds_tipo_capacidade_elo_fusivel,
  IFNULL(a.id_tipo_capacidade_interrupcao, del.id_tipo_capacidade_interrupcao) id_tipo_capacidade_interrupcao,
  IFNULL(a.ds_tipo_capacidade_interrupcao, del.ds_tipo_capacidade_interrupcao) ds_tipo_capacidade_interrupcao,
  IFNULL(a.vl_tipo_capacidade_interrupcao, del.vl_tipo_capacidade_interrupcao) vl_tipo_capacidade_interrupcao,
  IFNULL(a.id_tipo_classe_tensao, del.id_tipo_classe_tensao) id_tipo_classe_tensao,
  IFNULL(a.ds_tipo_classe_tensao, del.ds_tipo_classe_tensao) ds_tipo_classe_tensao,
  IFNULL(a.vl_tipo_classe_tensao, del.vl_tipo_classe_tensao) vl_tipo_classe_tensao,
  IFNULL(a.id_tipo_controle, del.id_tipo_controle) id_tipo_controle,
  IFNULL(a.sg_tipo_controle, del.sg_tipo_controle) sg_tipo_controle,
  IFNULL(a.ds_tipo_controle, del.ds_tipo_controle) ds_tipo_controle,
  IFNULL(a.id_tipo_corrente, del.id_tipo_corrente) id_tipo_corrente,
  IFNULL(a.ds_tipo_corrente, del.ds_tipo_corrente) ds_tipo_corrente,
  IFNULL(a.vl_tipo_corrente, del.vl_tipo_corrente) vl_tipo_corrente,
  IFNULL(a.id_tipo_fase_conexao, del.id_tipo_fase_conexao) id_tipo_fase_conexao,
  IFNULL(a.sg_tipo_fase_conexao, del.sg_tipo_fase_conexao) sg_tipo_fase_conexao,
  IFNULL(a.ds_tipo_fase_conexao, del.ds_tipo_fase_conexao) ds_tipo_fase_conexao,
  IFNULL(a.id_tipo_fases_polos, del.id_tipo_fases_polos) id_tipo_fases_polos,
  IFNULL(a.sg_tipo_fases_polos, del.sg_tipo_fases_polos) sg_tipo_fases_polos,
  IFNULL(a.ds_tipo_fases_polos, del.ds_tipo_fases_polos) ds_tipo_fases_polos,
  IFNULL(a.id_tipo_meio_isolante, del.id_tipo_meio_isolante) id_tipo_meio_isolante,
  IFNULL(a.sg_tipo_meio_isolante, del.sg_tipo_meio_isolante) sg_tipo_meio_isolante,
  IFNULL(a.ds_tipo_meio_isolante, del.ds_tipo_meio_isolante) ds_tipo_meio_isolante,
  IFNULL(a.modelo, dlo.modelo) modelo, IFNULL(a.nr_serie, dlo.nr_serie) nr_serie, IFNULL(a.odi, pat.odi) odi,
  IFNULL(a.qt_fases, del.qt_fases) qt_fases, IFNULL(a.sc, pat.sc) sc, IFNULL(a.ti, pat.ti) ti,
  IFNULL(a.tuc, pat.tuc) tuc, IFNULL(a.uar, pat.uar) uar, a.padrao, a.ativo, a.dt_cadastro, a.id_usuario,
  a.ds_usuario, a.data_hora_usuario
FROM eq_seccionador a
  LEFT JOIN eq_seccionador_del del ON del.id = a.id
  LEFT JOIN eq_seccionador_dlo dlo ON dlo.id = a.id
  LEFT JOIN eq_seccionador_pat pat ON pat.id = a.id;
CREATE OR REPLACE VIEW vw_eq_transformador AS SELECT
  a.id, a.descricao, a.id_antigo, a.id_antigo_un_transformador, a.id_classe_tensao, a.ds_classe_tensao,
  a.vl_classe_tensao, a.id_posicao, a.sg_posicao, a.ds_posicao, a.id_posicao_eq_transformador,
  a.sg_posicao_eq_transformador, a.ds_posicao_eq_transformador, a.id_situacao, a.sg_situacao, a.ds_situacao,
  a.id_situacao_eq_transformador, a.sg_situacao_eq_transformador, a.ds_situacao_eq_transformador,
  a.id_tipo_eq_transformador, a.sg_tipo_eq_transformador, a.ds_tipo_eq_transformador, a.id_tipo_instalacao,
  a.sg_tipo_instalacao, a.ds_tipo_instalacao, a.id_tipo_instalacao_eq_transformador,
  a.sg_tipo_instalacao_eq_transformador, a.ds_tipo_instalacao_eq_transformador, a.id_tipo_ligacao, a.sg_tipo_ligacao,
  a.ds_tipo_ligacao, a.id_tipo_ligacao_interna, a.sg_tipo_ligacao_interna, a.ds_tipo_ligacao_interna,
  a.id_tipo_ligacao_interna_transformador, a.sg_tipo_ligacao_interna_transformador,
  a.ds_tipo_ligacao_interna_transformador, a.id_tipo_ligacao_nucleo, a.sg_tipo_ligacao_nucleo,
  a.ds_tipo_ligacao_nucleo, a.id_tipo_ligacao_transformador, a.sg_tipo_ligacao_transformador,
  a.ds_tipo_ligacao_transformador, a.id_tipo_ligacao_ventilacao, a.sg_tipo_ligacao_ventilacao,
  a.ds_tipo_ligacao_ventilacao, a.id_tipo_nucleo, a.sg_tipo_nucleo, a.ds_tipo_nucleo, a.id_tipo_tap, a.sg_tipo_tap,
  a.ds_tipo_tap, a.vl_tipo_tap, a.id_tipo_tap_nivel, a.vl_tipo_tap_nivel, a.id_tipo_transformador,
  a.sg_tipo_transformador, a.ds_tipo_transformador, a.id_tipo_ventilacao, a.sg_tipo_ventilacao, a.ds_tipo_ventilacao,
  a.id_un_transformador, a.ds_un_transformador, a.in_un_transformador, IFNULL(a.a1, pat.a1) a1,
  IFNULL(a.a2, pat.a2) a2, IFNULL(a.a3, pat.a3) a3, IFNULL(a.a4, pat.a4) a4, IFNULL(a.a5, pat.a5) a5,
  IFNULL(a.a6, pat.a6) a6, IFNULL(a.cm, pat.cm) cm, IFNULL(a.ds_a1, pat.ds_a1) ds_a1,
  IFNULL(a.ds_a2, pat.ds_a2) ds_a2, IFNULL(a.ds_a3, pat.ds_a3) ds_a3, IFNULL(a.ds_a4, pat.ds_a4) ds_a4,
  IFNULL(a.ds_a5, pat.ds_a5) ds_a5, IFNULL(a.ds_a6, pat.ds_a6) ds_a6, IFNULL(a.ds_cm, pat.ds_cm) ds_cm,
  IFNULL(a.ds_sc, pat.ds_sc) ds_sc, IFNULL(a.ds_ti, pat.ds_ti) ds_ti, IFNULL(a.ds_tuc, pat.ds_tuc) ds_tuc,
  IFNULL(a.ds_uar, pat.ds_uar) ds_uar, IFNULL(a.dt_compra, dlo.dt_compra) dt_compra,
  IFNULL(a.dt_desativacao, pat.dt_desativacao) dt_desativacao,
  IFNULL(a.dt_fabricacao, dlo.dt_fabricacao) dt_fabricacao,
  IFNULL(a.dt_imobilizacao, pat.dt_imobilizacao) dt_imobilizacao,
  IFNULL(a.dt_inspencao, dlo.dt_inspencao) dt_inspencao, IFNULL(a.dt_instalacao, dlo.dt_instalacao) dt_instalacao,
  IFNULL(a.dt_manutencao, dlo.dt_manutencao) dt_manutencao,
  IFNULL(a.dt_movimentacao, dlo.dt_movimentacao) dt_movimentacao, a.dt_retirado,
  IFNULL(a.enrolamento_primario, del.enrolamento_primario) enrolamento_primario,
  IFNULL(a.enrolamento_secundario, del.enrolamento_secundario) enrolamento_secundario,
  IFNULL(a.id_alimentador, dlo.id_alimentador) id_alimentador,
  IFNULL(a.sg_alimentador, dlo.sg_alimentador) sg_alimentador,
  IFNULL(a.ds_alimentador, dlo.ds_alimentador) ds_alimentador,
  IFNULL(a.id_conjunto_eletrico, dlo.id_conjunto_eletrico) id_conjunto_eletrico,
  IFNULL(a.sg_conjunto_eletrico, dlo.sg_conjunto_eletrico) sg_conjunto_eletrico,
  IFNULL(a.ds_conjunto_eletrico, dlo.ds_conjunto_eletrico) ds_conjunto_eletrico,
  IFNULL(a.id_distribuidora, dlo.id_distribuidora) id_distribuidora,
  IFNULL(a.sg_distribuidora, dlo.sg_distribuidora) sg_distribuidora,
  IFNULL(a.ds_distribuidora, dlo.ds_distribuidora) ds_distribuidora,
  IFNULL(a.id_fabricante, dlo.id_fabricante) id_fabricante, IFNULL(a.sg_fabricante, dlo.sg_fabricante) sg_fabricante,
  IFNULL(a.ds_fabricante, dlo.ds_fabricante) ds_fabricante,
  IFNULL(a.id_material_almox, dlo.id_material_almox) id_material_almox,
  IFNULL(a.ds_material_almox, dlo.ds_material_almox) ds_material_almox,
  IFNULL(a.id_perdas_trafo, del.id_perdas_trafo) id_perdas_trafo,
  IFNULL(a.sg_perdas_trafo, del.sg_perdas_trafo) sg_perdas_trafo,
  IFNULL(a.ds_perdas_trafo, del.ds_perdas_trafo) ds_perdas_trafo,
  IFNULL(a.id_proprietario, dlo.id_proprietario) id_proprietario,
  IFNULL(a.sg_proprietario, dlo.sg_proprietario) sg_proprietario,
  IFNULL(a.ds_proprietario, dlo.ds_proprietario) ds_proprietario, IFNULL(a.id_regiao, dlo.id_regiao) id_regiao,
  a.sg_regiao, a.ds_regiao, IFNULL(a.id_subestacao, dlo.id_subestacao) id_subestacao,
  IFNULL(a.sg_subestacao, dlo.sg_subestacao) sg_subestacao, IFNULL(a.ds_subestacao, dlo.ds_subestacao) ds_subestacao,
  IFNULL(a.id_tipo_classe_tensao, del.id_tipo_classe_tensao) id_tipo_classe_tensao,
  IFNULL(a.ds_tipo_classe_tensao, del.ds_tipo_classe_tensao) ds_tipo_classe_tensao,
  IFNULL(a.vl_tipo_classe_tensao, del.vl_tipo_classe_tensao) vl_tipo_classe_tensao,
  IFNULL(a.id_tipo_comutacao, del.id_tipo_comutacao) id_tipo_comutacao, a.sg_tipo_comutacao, a.ds_tipo_comutacao,
  IFNULL(a.id_tipo_fase_conexao_primaria, del.id_tipo_fase_conexao_primaria) id_tipo_fase_conexao_primaria,
  IFNULL(a.sg_tipo_fase_conexao_primaria, del.sg_tipo_fase_conexao_primaria) sg_tipo_fase_conexao_primaria,
  IFNULL(a.ds_tipo_fase_conexao_primaria, del.ds_tipo_fase_conexao_primaria) ds_tipo_fase_conexao_primaria,
  IFNULL(a.id_tipo_fase_conexao_secundaria, del.id_tipo_fase_conexao_secundaria) id_tipo_fase_conexao_secundaria,
  IFNULL(a.sg_tipo_fase_conexao_secundaria, del.sg_tipo_fase_conexao_secundaria) sg_tipo_fase_conexao_secundaria,
  IFNULL(a.ds_tipo_fase_conexao_secundaria, del.ds_tipo_fase_conexao_secundaria) ds_tipo_fase_conexao_secundaria,
  IFNULL(a.id_tipo_fase_conexao_terciaria, del.id_tipo_fase_conexao_terciaria) id_tipo_fase_conexao_terciaria,
  IFNULL(a.sg_tipo_fase_conexao_terciaria, del.sg_tipo_fase_conexao_terciaria) sg_tipo_fase_conexao_terciaria,
  IFNULL(a.ds_tipo_fase_conexao_terciaria, del.ds_tipo_fase_conexao_terciaria) ds_tipo_fase_conexao_terciaria,
  IFNULL(a.id_tipo_fases_polos, del.id_tipo_fases_polos) id_tipo_fases_polos,
  IFNULL(a.sg_tipo_fases_polos, del.sg_tipo_fases_polos) sg_tipo_fases_polos,
  IFNULL(a.ds_tipo_fases_polos, del.ds_tipo_fases_polos) ds_tipo_fases_polos,
  IFNULL(a.id_tipo_potencia_aparente, del.id_tipo_potencia_aparente) id_tipo_potencia_aparente,
  IFNULL(a.ds_tipo_potencia_aparente, del.ds_tipo_potencia_aparente) ds_tipo_potencia_aparente,
  IFNULL(a.vl_tipo_potencia_aparente, del.vl_tipo_potencia_aparente) vl_tipo_potencia_aparente,
  IFNULL(a.id_tipo_protecao, del.id_tipo_protecao) id_tipo_protecao,
  IFNULL(a.sg_tipo_protecao, del.sg_tipo_protecao) sg_tipo_protecao,
  IFNULL(a.ds_tipo_protecao, del.ds_tipo_protecao) ds_tipo_protecao,
  IFNULL(a.id_tipo_tensao_primaria, del.id_tipo_tensao_primaria) id_tipo_tensao_primaria,
  IFNULL(a.ds_tipo_tensao_primaria, del.ds_tipo_tensao_primaria) ds_tipo_tensao_primaria,
  IFNULL(a.vl_tipo_tensao_primaria, del.vl_tipo_tensao_primaria) vl_tipo_tensao_primaria,
  IFNULL(a.id_tipo_tensao_secundaria, del.id_tipo_tensao_secundaria) id_tipo_tensao_secundaria,
  IFNULL(a.ds_tipo_tensao_secundaria, del.ds_tipo_tensao_secundaria) ds_tipo_tensao_secundaria,
  IFNULL(a.vl_tipo_tensao_secundaria, del.vl_tipo_tensao_secundaria) vl_tipo_tensao_secundaria,
  IFNULL(a.id_tipo_tensao_terciaria, del.id_tipo_tensao_terciaria) id_tipo_tensao_terciaria,
  IFNULL(a.ds_tipo_tensao_terciaria, del.ds_tipo_tensao_terciaria) ds_tipo_tensao_terciaria,
  IFNULL(a.vl_tipo_tensao_terciaria, del.vl_tipo_tensao_terciaria) vl_tipo_tensao_terciaria,
  IFNULL(a.massa, dlo.massa) massa, IFNULL(a.modelo, dlo.modelo) modelo, IFNULL(a.nr_serie, dlo.nr_serie) nr_serie,
  IFNULL(a.odi, pat.odi) odi, IFNULL(a.pw_cobre, del.pw_cobre) pw_cobre, IFNULL(a.pw_ferro, del.pw_ferro) pw_ferro,
  IFNULL(a.qt_fases, del.qt_fases) qt_fases, IFNULL(a.sc, pat.sc) sc, IFNULL(a.ti, pat.ti) ti,
  IFNULL(a.tuc, pat.tuc) tuc, IFNULL(a.uar, pat.uar) uar, IFNULL(a.vl_impedancia, del.vl_impedancia) vl_impedancia,
  IFNULL(a.vl_r, del.vl_r) vl_r, IFNULL(a.vl_xhl, del.vl_xhl) vl_xhl, IFNULL(a.vl_xht, del.vl_xht) vl_xht,
  IFNULL(a.vl_xlt, del.vl_xlt) vl_xlt, IFNULL(a.x1, del.x1) x1, IFNULL(a.x2, del.x2) x2, IFNULL(a.x3, del.x3) x3,
  a.padrao, a.ativo, a.dt_cadastro, a.id_usuario, a.ds_usuario, a.data_hora_usuario
FROM eq_transformador a
  LEFT JOIN eq_transformador_del del ON del.id = a.id
  LEFT JOIN eq_transformador_dlo dlo ON dlo.id = a.id
  LEFT JOIN eq_transformador_pat pat ON pat.id = a.id;
CREATE OR REPLACE VIEW vw_ponto_notavel AS SELECT
  a.id, a.sigla, a.descricao, a.arquivo_simbologia, a.d_angulo, a.d_nox, a.d_noy, a.dt_fabricacao, a.dt_instalacao,
  a.dt_movimentacao, a.id_antigo, a.id_bairro, a.ds_bairro, a.id_caracteristica, a.sg_caracteristica,
  a.ds_caracteristica, a.id_cidade, a.ds_cidade, a.id_conjunto_eletrico, a.sg_conjunto_eletrico,
  a.ds_conjunto_eletrico, a.id_distribuidora, a.sg_distribuidora, a.ds_distribuidora, a.id_distrito, a.ds_distrito,
  a.id_logradouro, a.ds_logradouro, a.id_proprietario, a.sg_proprietario, a.ds_proprietario, a.id_regiao,
  a.sg_regiao, a.ds_regiao, a.id_situacao, a.sg_situacao, a.ds_situacao, a.id_situacao_ponto_notavel,
  a.sg_situacao_ponto_notavel, a.ds_situacao_ponto_notavel, a.id_tipo_instalacao, a.sg_tipo_instalacao,
  a.ds_tipo_instalacao, a.id_tipo_ponto_notavel, a.sg_tipo_ponto_notavel, a.ds_tipo_ponto_notavel, a.id_uf, a.sg_uf,
  a.ds_uf, a.nr_serie, a.numero_serie, a.qt_uso_mutuo, a.r_nox, a.r_noy, a.t_angulo, a.texto, a.v_nox, a.v_noy,
  IFNULL(a.a1, pat.a1) a1, IFNULL(a.a2, pat.a2) a2, IFNULL(a.a3, pat.a3) a3, IFNULL(a.a4, pat.a4) a4,
  IFNULL(a.a5, pat.a5) a5, IFNULL(a.a6, pat.a6) a6, IFNULL(a.cm, pat.cm) cm, a.d_fixar,
  IFNULL(a.ds_a1, pat.ds_a1) ds_a1, IFNULL(a.ds_a2, pat.ds_a2) ds_a2, IFNULL(a.ds_a3, pat.ds_a3) ds_a3,
  IFNULL(a.ds_a4, pat.ds_a4) ds_a4, IFNULL(a.ds_a5, pat.ds_a5) ds_a5, IFNULL(a.ds_a6, pat.ds_a6) ds_a6,
  IFNULL(a.ds_cm, pat.ds_cm) ds_cm, IFNULL(a.ds_sc, pat.ds_sc) ds_sc, IFNULL(a.ds_ti, pat.ds_ti) ds_ti,
  IFNULL(a.ds_tuc, pat.ds_tuc) ds_tuc, IFNULL(a.ds_uar, pat.ds_uar) ds_uar, a.dt_compra,
  IFNULL(a.dt_desativacao, pat.dt_desativacao) dt_desativacao,
  IFNULL(a.dt_imobilizacao, pat.dt_imobilizacao) dt_imobilizacao, a.dt_retirado, a.id_cep_bairro, a.ds_cep_bairro,
  a.id_cep_cidade, a.ds_cep_cidade, a.id_cep_distrito, a.ds_cep_distrito, a.id_cep_logradouro, a.ds_cep_logradouro,
  a.id_cep_uf, a.sg_cep_uf, a.ds_cep_uf, a.id_estrutura_altura, a.ds_estrutura_altura, a.vl_estrutura_altura,
  a.id_estrutura_esforco, a.ds_estrutura_esforco, a.vl_estrutura_esforco, a.id_estrutura_material,
  a.sg_estrutura_material, a.ds_estrutura_material, a.id_estrutura_tipo, a.sg_estrutura_tipo, a.ds_estrutura_tipo,
  a.id_material_almox, a.ds_material_almox, IFNULL(a.odi, pat.odi) odi, IFNULL(a.sc, pat.sc) sc, a.t_fixar, a.t_nox,
  a.t_noy, IFNULL(a.ti, pat.ti) ti, IFNULL(a.tuc, pat.tuc) tuc, IFNULL(a.uar, pat.uar) uar, a.padrao, a.ativo,
  a.dt_cadastro, a.id_usuario, a.ds_usuario, a.data_hora_usuario
FROM ponto_notavel a
  LEFT JOIN ponto_notavel_pat pat ON pat.id = a.id;
CREATE OR REPLACE VIEW vw_ramal_ligacao AS SELECT
  a.id, a.sigla, a.descricao, a.dt_instalacao, a.f_nox, a.f_noy, a.id_alimentador, a.sg_alimentador,
  a.ds_alimentador, a.id_antigo, a.id_conjunto_eletrico, a.sg_conjunto_eletrico, a.ds_conjunto_eletrico,
  a.id_distribuidora, a.sg_distribuidora, a.ds_distribuidora, a.id_ponto_notavel_1, a.sg_ponto_notavel_1,
  a.ds_ponto_notavel_1, a.id_ponto_notavel_2, a.sg_ponto_notavel_2, a.ds_ponto_notavel_2, a.id_proprietario,
  a.sg_proprietario, a.ds_proprietario, a.id_regiao, a.sg_regiao, a.ds_regiao, a.id_segmento, a.sg_segmento,
  a.ds_segmento, a.id_segmento_condutor, a.sg_segmento_condutor, a.ds_segmento_condutor, a.id_situacao_ramal_ligacao,
  a.sg_situacao_ramal_ligacao, a.ds_situacao_ramal_ligacao, a.id_subestacao, a.sg_subestacao, a.ds_subestacao,
  a.id_tipo_fase_conexao, a.sg_tipo_fase_conexao, a.ds_tipo_fase_conexao, a.id_tipo_fases_polos,
  a.sg_tipo_fases_polos, a.ds_tipo_fases_polos, a.id_tipo_instalacao, a.sg_tipo_instalacao, a.ds_tipo_instalacao,
  a.id_un_transformador, a.ds_un_transformador, a.in_un_transformador, a.posicao_1, a.qt_fases, a.qt_fios, a.s_nox,
  a.s_noy, a.vl_comprimento, IFNULL(a.a1_fase, pat.a1_fase) a1_fase, IFNULL(a.a1_neutro, pat.a1_neutro) a1_neutro,
  IFNULL(a.a2_fase, pat.a2_fase) a2_fase, IFNULL(a.a2_neutro, pat.a2_neutro) a2_neutro,
  IFNULL(a.a3_fase, pat.a3_fase) a3_fase, IFNULL(a.a3_neutro, pat.a3_neutro) a3_neutro,
  IFNULL(a.a4_fase, pat.a4_fase) a4_fase, IFNULL(a.a4_neutro, pat.a4_neutro) a4_neutro,
  IFNULL(a.a5_fase, pat.a5_fase) a5_fase, IFNULL(a.a5_neutro, pat.a5_neutro) a5_neutro,
  IFNULL(a.a6_fase, pat.a6_fase) a6_fase, IFNULL(a.a6_neutro, pat.a6_neutro) a6_neutro,
  IFNULL(a.cm_fase, pat.cm_fase) cm_fase, IFNULL(a.cm_neutro, pat.cm_neutro) cm_neutro, a.distancia,
  IFNULL(a.ds_a1_fase, pat.ds_a1_fase) ds_a1_fase, IFNULL(a.ds_a1_neutro, pat.ds_a1_neutro) ds_a1_neutro,
  IFNULL(a.ds_a2_fase, pat.ds_a2_fase) ds_a2_fase, IFNULL(a.ds_a2_neutro, pat.ds_a2_neutro) ds_a2_neutro,
  IFNULL(a.ds_a3_fase, pat.ds_a3_fase) ds_a3_fase, IFNULL(a.ds_a3_neutro, pat.ds_a3_neutro) ds_a3_neutro,
  IFNULL(a.ds_a4_fase, pat.ds_a4_fase) ds_a4_fase, IFNULL(a.ds_a4_neutro, pat.ds_a4_neutro) ds_a4_neutro,
  IFNULL(a.ds_a5_fase, pat.ds_a5_fase) ds_a5_fase, IFNULL(a.ds_a5_neutro, pat.ds_a5_neutro) ds_a5_neutro,
  IFNULL(a.ds_a6_fase, pat.ds_a6_fase) ds_a6_fase, IFNULL(a.ds_a6_neutro, pat.ds_a6_neutro) ds_a6_neutro,
  IFNULL(a.ds_cm_fase, pat.ds_cm_fase) ds_cm_fase, IFNULL(a.ds_cm_neutro, pat.ds_cm_neutro) ds_cm_neutro,
  IFNULL(a.ds_sc, pat.ds_sc) ds_sc, IFNULL(a.ds_ti, pat.ds_ti) ds_ti,
  IFNULL(a.ds_tuc_fase, pat.ds_tuc_fase) ds_tuc_fase, IFNULL(a.ds_tuc_neutro, pat.ds_tuc_neutro) ds_tuc_neutro,
  IFNULL(a.ds_uar, pat.ds_uar) ds_uar, IFNULL(a.dt_desativacao, pat.dt_desativacao) dt_desativacao,
  IFNULL(a.dt_imobilizacao, pat.dt_imobilizacao) dt_imobilizacao, a.dt_retirado, a.id_condutor_bitola_fase_1,
  a.sg_condutor_bitola_fase_1, a.ds_condutor_bitola_fase_1, a.id_condutor_bitola_fase_2, a.sg_condutor_bitola_fase_2,
  a.ds_condutor_bitola_fase_2, a.id_condutor_bitola_fase_3, a.sg_condutor_bitola_fase_3, a.ds_condutor_bitola_fase_3,
  a.id_condutor_bitola_neutro, a.sg_condutor_bitola_neutro, a.ds_condutor_bitola_neutro,
  a.id_condutor_isolacao_fase_1, a.sg_condutor_isolacao_fase_1, a.ds_condutor_isolacao_fase_1,
  a.id_condutor_isolacao_fase_2, a.sg_condutor_isolacao_fase_2, a.ds_condutor_isolacao_fase_2,
  a.id_condutor_isolacao_fase_3, a.sg_condutor_isolacao_fase_3, a.ds_condutor_isolacao_fase_3,
  a.id_condutor_isolacao_neutro, a.sg_condutor_isolacao_neutro, a.ds_condutor_isolacao_neutro,
  a.id_condutor_material_fase_1, a.sg_condutor_material_fase_1, a.ds_condutor_material_fase_1,
  a.id_condutor_material_fase_2, a.sg_condutor_material_fase_2, a.ds_condutor_material_fase_2,
  a.id_condutor_material_fase_3, a.sg_condutor_material_fase_3, a.ds_condutor_material_fase_3,
  a.id_condutor_material_neutro, a.sg_condutor_material_neutro, a.ds_condutor_material_neutro,
  a.id_material_almox_fase, a.ds_material_almox_fase, a.id_material_almox_neutro, a.ds_material_almox_neutro,
  a.id_tipo_classe_tensao, a.ds_tipo_classe_tensao, a.vl_tipo_classe_tensao, a.id_tipo_condutor, a.sg_tipo_condutor,
  a.ds_tipo_condutor, IFNULL(a.odi, pat.odi) odi, a.posicao_2, IFNULL(a.sc, pat.sc) sc, IFNULL(a.ti, pat.ti) ti,
  IFNULL(a.tuc_fase, pat.tuc_fase) tuc_fase, IFNULL(a.tuc_neutro, pat.tuc_neutro) tuc_neutro,
  IFNULL(a.uar, pat.uar) uar, a.vl_corrente_maxima, a.vl_corrente_nominal, a.vl_fator_conversao_fase,
  a.vl_fator_conversao_neutro, a.vl_r0, a.vl_r1, a.vl_rn, a.vl_total_comprimento, a.vl_total_kg_fase,
  a.vl_total_kg_neutro, a.vl_tracao_projeto_fase, a.vl_tracao_projeto_neutro, a.vl_x0, a.vl_x1, a.vl_xn,
  a.vl_comprimento_extra, a.padrao, a.ativo, a.dt_cadastro, a.id_usuario, a.ds_usuario, a.data_hora_usuario
FROM ramal_ligacao a
  LEFT JOIN ramal_ligacao_pat pat ON pat.id = a.id;
CREATE OR REPLACE VIEW vw_segmento_baixa_tensao AS SELECT
  a.id, a.sigla, a.descricao, a.dt_instalacao, a.energizada, a.espacador, a.f_nox, a.f_noy,
  IFNULL(a.id_alimentador, dlo.id_alimentador) id_alimentador, a.sg_alimentador, a.ds_alimentador, a.id_antigo,
  a.id_antigo_tipo_condutor, a.id_antigo_un_transformador,
  IFNULL(a.id_conjunto_eletrico, dlo.id_conjunto_eletrico) id_conjunto_eletrico, a.sg_conjunto_eletrico,
  a.ds_conjunto_eletrico, IFNULL(a.id_distribuidora, dlo.id_distribuidora) id_distribuidora, a.sg_distribuidora,
  a.ds_distribuidora, IFNULL(a.id_ponto_notavel_1, dlo.id_ponto_notavel_1) id_ponto_notavel_1, a.sg_ponto_notavel_1,
  a.ds_ponto_notavel_1, IFNULL(a.id_ponto_notavel_2, dlo.id_ponto_notavel_2) id_ponto_notavel_2,
  a.sg_ponto_notavel_2, a.ds_ponto_notavel_2, IFNULL(a.id_proprietario, dlo.id_proprietario) id_proprietario,
  a.sg_proprietario, a.ds_proprietario, IFNULL(a.id_regiao, dlo.id_regiao) id_regiao, a.sg_regiao, a.ds_regiao,
  a.id_segmento, a.sg_segmento, a.ds_segmento, a.id_segmento_condutor, a.sg_segmento_condutor,
  a.ds_segmento_condutor, a.id_situacao_segmento_baixa_tensao, a.sg_situacao_segmento_baixa_tensao,
  a.ds_situacao_segmento_baixa_tensao, IFNULL(a.id_subestacao, dlo.id_subestacao) id_subestacao, a.sg_subestacao,
  a.ds_subestacao, a.id_tipo_fase_conexao, a.sg_tipo_fase_conexao, a.ds_tipo_fase_conexao, a.id_tipo_fases_polos,
  a.sg_tipo_fases_polos, a.ds_tipo_fases_polos, a.id_tipo_instalacao, a.sg_tipo_instalacao, a.ds_tipo_instalacao,
  a.id_tipo_jumper, a.sg_tipo_jumper, a.ds_tipo_jumper, a.id_tipo_jumper_segmento, a.sg_tipo_jumper_segmento,
  a.ds_tipo_jumper_segmento, a.id_tipo_natureza, a.sg_tipo_natureza, a.ds_tipo_natureza, a.id_tipo_natureza_segmento,
  a.sg_tipo_natureza_segmento, a.ds_tipo_natureza_segmento, a.id_tipo_trecho_segmento, a.sg_tipo_trecho_segmento,
  a.ds_tipo_trecho_segmento, IFNULL(a.id_un_transformador, dlo.id_un_transformador) id_un_transformador,
  a.ds_un_transformador, a.in_un_transformador, a.nivel, a.nivel_poste, a.nr_barra,
  IFNULL(a.posicao_1, dlo.posicao_1) posicao_1, a.qt_fases, a.qt_fios, a.s_nox, a.s_noy, a.texto, a.vl_comprimento,
  a.vl_comprimento_extra, a.x1, a.x2, a.x3, IFNULL(a.a1_fase, pat.a1_fase) a1_fase,
  IFNULL(a.a1_neutro, pat.a1_neutro) a1_neutro, IFNULL(a.a2_fase, pat.a2_fase) a2_fase,
  IFNULL(a.a2_neutro, pat.a2_neutro) a2_neutro, IFNULL(a.a3_fase, pat.a3_fase) a3_fase,
  IFNULL(a.a3_neutro, pat.a3_neutro) a3_neutro, IFNULL(a.a4_fase, pat.a4_fase) a4_fase,
  IFNULL(a.a4_neutro, pat.a4_neutro) a4_neutro, IFNULL(a.a5_fase, pat.a5_fase) a5_fase,
  IFNULL(a.a5_neutro, pat.a5_neutro) a5_neutro, IFNULL(a.a6_fase, pat.a6_fase) a6_fase,
  IFNULL(a.a6_neutro, pat.a6_neutro) a6_neutro, IFNULL(a.cm_fase, pat.cm_fase) cm_fase,
  IFNULL(a.cm_neutro, pat.cm_neutro) cm_neutro, a.distancia, IFNULL(a.ds_a1_fase, pat.ds_a1_fase) ds_a1_fase,
  IFNULL(a.ds_a1_neutro, pat.ds_a1_neutro) ds_a1_neutro, IFNULL(a.ds_a2_fase, pat.ds_a2_fase) ds_a2_fase,
  IFNULL(a.ds_a2_neutro, pat.ds_a2_neutro) ds_a2_neutro, IFNULL(a.ds_a3_fase, pat.ds_a3_fase) ds_a3_fase,
  IFNULL(a.ds_a3_neutro, pat.ds_a3_neutro) ds_a3_neutro, IFNULL(a.ds_a4_fase, pat.ds_a4_fase) ds_a4_fase,
  IFNULL(a.ds_a4_neutro, pat.ds_a4_neutro) ds_a4_neutro, IFNULL(a.ds_a5_fase, pat.ds_a5_fase) ds_a5_fase,
  IFNULL(a.ds_a5_neutro, pat.ds_a5_neutro) ds_a5_neutro, IFNULL(a.ds_a6_fase, pat.ds_a6_fase) ds_a6_fase,
  IFNULL(a.ds_a6_neutro, pat.ds_a6_neutro) ds_a6_neutro, IFNULL(a.ds_cm_fase, pat.ds_cm_fase) ds_cm_fase,
  IFNULL(a.ds_cm_neutro, pat.ds_cm_neutro) ds_cm_neutro, IFNULL(a.ds_sc, pat.ds_sc) ds_sc,
  IFNULL(a.ds_ti, pat.ds_ti) ds_ti, IFNULL(a.ds_tuc_fase, pat.ds_tuc_fase) ds_tuc_fase,
  IFNULL(a.ds_tuc_neutro, pat.ds_tuc_neutro) ds_tuc_neutro, IFNULL(a.ds_uar, pat.ds_uar) ds_uar, a.dt_alteracao,
  IFNULL(a.dt_desativacao, pat.dt_desativacao) dt_desativacao,
  IFNULL(a.dt_imobilizacao, pat.dt_imobilizacao) dt_imobilizacao, a.dt_retirado, a.id_condutor_bitola_fase_1,
  a.sg_condutor_bitola_fase_1, a.ds_condutor_bitola_fase_1, a.id_condutor_bitola_fase_2, a.sg_condutor_bitola_fase_2,
  a.ds_condutor_bitola_fase_2, a.id_condutor_bitola_fase_3, a.sg_condutor_bitola_fase_3, a.ds_condutor_bitola_fase_3,
  a.id_condutor_bitola_neutro, a.sg_condutor_bitola_neutro, a.ds_condutor_bitola_neutro,
  a.id_condutor_isolacao_fase_1, a.sg_condutor_isolacao_fase_1, a.ds_condutor_isolacao_fase_1,
  a.id_condutor_isolacao_fase_2, a.sg_condutor_isolacao_fase_2, a.ds_condutor_isolacao_fase_2,
  a.id_condutor_isolacao_fase_3, a.sg_condutor_isolacao_fase_3, a.ds_condutor_isolacao_fase_3,
  a.id_condutor_isolacao_neutro, a.sg_condutor_isolacao_neutro, a.ds_condutor_isolacao_neutro,
  a.id_condutor_material_fase_1, a.sg_condutor_material_fase_1, a.ds_condutor_material_fase_1,
  a.id_condutor_material_fase_2, a.sg_condutor_material_fase_2, a.ds_condutor_material_fase_2,
  a.id_condutor_material_fase_3, a.sg_condutor_material_fase_3, a.ds_condutor_material_fase_3,
  a.id_condutor_material_neutro, a.sg_condutor_material_neutro, a.ds_condutor_material_neutro,
  a.id_material_almox_fase, a.ds_material_almox_fase, a.id_material_almox_neutro, a.ds_material_almox_neutro,
  a.id_tipo_classe_tensao, a.ds_tipo_classe_tensao, a.vl_tipo_classe_tensao, a.id_tipo_condutor, a.sg_tipo_condutor,
  a.ds_tipo_condutor, a.id_un_seccionador, a.ds_un_seccionador, a.in_un_seccionador, IFNULL(a.odi, pat.odi) odi,
  IFNULL(a.posicao_2, dlo.posicao_2) posicao_2, IFNULL(a.sc, pat.sc) sc, IFNULL(a.ti, pat.ti) ti,
  IFNULL(a.tuc_fase, pat.tuc_fase) tuc_fase, IFNULL(a.tuc_neutro, pat.tuc_neutro) tuc_neutro,
  IFNULL(a.uar, pat.uar) uar, a.vl_corrente_maxima, a.vl_corrente_nominal, a.vl_fator_conversao_fase,
  a.vl_fator_conversao_neutro, a.vl_r0, a.vl_r1, a.vl_rn, a.vl_total_comprimento, a.vl_total_kg_fase,
  a.vl_total_kg_neutro, a.vl_tracao_projeto_fase, a.vl_tracao_projeto_neutro, a.vl_x0, a.vl_x1, a.vl_xn, a.padrao,
  a.ativo, a.dt_cadastro, a.id_usuario, a.ds_usuario, a.data_hora_usuario
FROM segmento_baixa_tensao a
  LEFT JOIN segmento_baixa_tensao_dlo dlo ON dlo.id = a.id
  LEFT JOIN segmento_baixa_tensao_pat pat ON pat.id = a.id;
CREATE OR REPLACE VIEW vw_segmento_media_tensao AS SELECT
  a.id, a.sigla, a.descricao, a.arquivo_simbologia, a.dt_instalacao, a.energizada, a.espacador, a.f_nox, a.f_noy,
  IFNULL(a.id_alimentador, dlo.id_alimentador) id_alimentador, a.sg_alimentador, a.ds_alimentador, a.id_antigo,
  a.id_antigo_tipo_condutor, a.id_antigo_un_seccionador,
  IFNULL(a.id_conjunto_eletrico, dlo.id_conjunto_eletrico) id_conjunto_eletrico, a.sg_conjunto_eletrico,
  a.ds_conjunto_eletrico, IFNULL(a.id_distribuidora, dlo.id_distribuidora) id_distribuidora, a.sg_distribuidora,
  a.ds_distribuidora, IFNULL(a.id_ponto_notavel_1, dlo.id_ponto_notavel_1) id_ponto_notavel_1, a.sg_ponto_notavel_1,
  a.ds_ponto_notavel_1, IFNULL(a.id_ponto_notavel_2, dlo.id_ponto_notavel_2) id_ponto_notavel_2,
  a.sg_ponto_notavel_2, a.ds_ponto_notavel_2, IFNULL(a.id_proprietario, dlo.id_proprietario) id_proprietario,
  a.sg_proprietario, a.ds_proprietario, IFNULL(a.id_regiao, dlo.id_regiao) id_regiao, a.sg_regiao, a.ds_regiao,
  a.id_segmento, a.sg_segmento, a.ds_segmento, a.id_segmento_condutor, a.sg_segmento_condutor,
  a.ds_segmento_condutor, IFNULL(a.id_subestacao, dlo.id_subestacao) id_subestacao, a.sg_subestacao, a.ds_subestacao,
  a.id_tipo_fase_conexao, a.sg_tipo_fase_conexao, a.ds_tipo_fase_conexao, a.id_tipo_fases_polos,
  a.sg_tipo_fases_polos, a.ds_tipo_fases_polos, a.id_tipo_instalacao, a.sg_tipo_instalacao, a.ds_tipo_instalacao,
  a.id_tipo_jumper, a.sg_tipo_jumper, a.ds_tipo_jumper, a.id_tipo_jumper_segmento, a.sg_tipo_jumper_segmento,
  a.ds_tipo_jumper_segmento, a.id_tipo_natureza, a.sg_tipo_natureza, a.ds_tipo_natureza, a.id_tipo_natureza_segmento,
  a.sg_tipo_natureza_segmento, a.ds_tipo_natureza_segmento, a.id_tipo_trecho, a.sg_tipo_trecho, a.ds_tipo_trecho,
  a.id_tipo_trecho_segmento, a.sg_tipo_trecho_segmento, a.ds_tipo_trecho_segmento,
  IFNULL(a.id_un_seccionador, dlo.id_un_seccionador) id_un_seccionador, a.ds_un_seccionador, a.in_un_seccionador,
  a.km_rede, a.nivel, a.nivel_poste, a.nr_barra, IFNULL(a.posicao_1, dlo.posicao_1) posicao_1, a.qt_fases, a.qt_fios,
  a.s_nox, a.s_noy, a.texto, a.vl_comprimento, a.vl_comprimento_extra, a.x1, a.x2, a.x3,
  IFNULL(a.a1_fase, pat.a1_fase) a1_fase, IFNULL(a.a1_neutro, pat.a1_neutro) a1_neutro,
  IFNULL(a.a2_fase, pat.a2_fase) a2_fase, IFNULL(a.a2_neutro, pat.a2_neutro) a2_neutro,
  IFNULL(a.a3_fase, pat.a3_fase) a3_fase, IFNULL(a.a3_neutro, pat.a3_neutro) a3_neutro,
  IFNULL(a.a4_fase, pat.a4_fase) a4_fase, IFNULL(a.a4_neutro, pat.a4_neutro) a4_neutro,
  IFNULL(a.a5_fase, pat.a5_fase) a5_fase, IFNULL(a.a5_neutro, pat.a5_neutro) a5_neutro,
  IFNULL(a.a6_fase, pat.a6_fase) a6_fase, IFNULL(a.a6_neutro, pat.a6_neutro) a6_neutro,
  IFNULL(a.cm_fase, pat.cm_fase) cm_fase, IFNULL(a.cm_neutro, pat.cm_neutro) cm_neutro, a.distancia,
  IFNULL(a.ds_a1_fase, pat.ds_a1_fase) ds_a1_fase, IFNULL(a.ds_a1_neutro, pat.ds_a1_neutro) ds_a1_neutro,
  IFNULL(a.ds_a2_fase, pat.ds_a2_fase) ds_a2_fase, IFNULL(a.ds_a2_neutro, pat.ds_a2_neutro) ds_a2_neutro,
  IFNULL(a.ds_a3_fase, pat.ds_a3_fase) ds_a3_fase, IFNULL(a.ds_a3_neutro, pat.ds_a3_neutro) ds_a3_neutro,
  IFNULL(a.ds_a4_fase, pat.ds_a4_fase) ds_a4_fase, IFNULL(a.ds_a4_neutro, pat.ds_a4_neutro) ds_a4_neutro,
  IFNULL(a.ds_a5_fase, pat.ds_a5_fase) ds_a5_fase, IFNULL(a.ds_a5_neutro, pat.ds_a5_neutro) ds_a5_neutro,
  IFNULL(a.ds_a6_fase, pat.ds_a6_fase) ds_a6_fase, IFNULL(a.ds_a6_neutro, pat.ds_a6_neutro) ds_a6_neutro,
  IFNULL(a.ds_cm_fase, pat.ds_cm_fase) ds_cm_fase, IFNULL(a.ds_cm_neutro, pat.ds_cm_neutro) ds_cm_neutro,
  IFNULL(a.ds_sc, pat.ds_sc) ds_sc, IFNULL(a.ds_ti, pat.ds_ti) ds_ti,
  IFNULL(a.ds_tuc_fase, pat.ds_tuc_fase) ds_tuc_fase, IFNULL(a.ds_tuc_neutro, pat.ds_tuc_neutro) ds_tuc_neutro,
  IFNULL(a.ds_uar, pat.ds_uar) ds_uar, a.dt_alteracao, IFNULL(a.dt_desativacao, pat.dt_desativacao) dt_desativacao,
  IFNULL(a.dt_imobilizacao, pat.dt_imobilizacao) dt_imobilizacao, a.dt_retirado, a.id_condutor_bitola_fase_1,
  a.sg_condutor_bitola_fase_1, a.ds_condutor_bitola_fase_1, a.id_condutor_bitola_fase_2, a.sg_condutor_bitola_fase_2,
  a.ds_condutor_bitola_fase_2, a.id_condutor_bitola_fase_3, a.sg_condutor_bitola_fase_3, a.ds_condutor_bitola_fase_3,
  a.id_condutor_bitola_neutro, a.sg_condutor_bitola_neutro, a.ds_condutor_bitola_neutro,
  a.id_condutor_isolacao_fase_1, a.sg_condutor_isolacao_fase_1, a.ds_condutor_isolacao_fase_1,
  a.id_condutor_isolacao_fase_2, a.sg_condutor_isolacao_fase_2, a.ds_condutor_isolacao_fase_2,
  a.id_condutor_isolacao_fase_3, a.sg_condutor_isolacao_fase_3, a.ds_condutor_isolacao_fase_3,
  a.id_condutor_isolacao_neutro, a.sg_condutor_isolacao_neutro, a.ds_condutor_isolacao_neutro,
  a.id_condutor_material_fase_1, a.sg_condutor_material_fase_1, a.ds_condutor_material_fase_1,
  a.id_condutor_material_fase_2, a.sg_condutor_material_fase_2, a.ds_condutor_material_fase_2,
  a.id_condutor_material_fase_3, a.sg_condutor_material_fase_3, a.ds_condutor_material_fase_3,
  a.id_condutor_material_neutro, a.sg_condutor_material_neutro, a.ds_condutor_material_neutro,
  a.id_material_almox_fase, a.ds_material_almox_fase, a.id_material_almox_neutro, a.ds_material_almox_neutro,
  a.id_situacao_segmento_media_tensao, a.sg_situacao_segmento_media_tensao, a.ds_situacao_segmento_media_tensao,
  a.id_tipo_classe_tensao, a.ds_tipo_classe_tensao, a.vl_tipo_classe_tensao, a.id_tipo_condutor, a.sg_tipo_condutor,
  a.ds_tipo_condutor, IFNULL(a.odi, pat.odi) odi, IFNULL(a.posicao_2, dlo.posicao_2) posicao_2,
  IFNULL(a.sc, pat.sc) sc, IFNULL(a.ti, pat.ti) ti, IFNULL(a.tuc_fase, pat.tuc_fase) tuc_fase,
  IFNULL(a.tuc_neutro, pat.tuc_neutro) tuc_neutro, IFNULL(a.uar, pat.uar) uar, a.vl_corrente_maxima,
  a.vl_corrente_nominal, a.vl_fator_conversao_fase, a.vl_fator_conversao_neutro, a.vl_r0, a.vl_r1, a.vl_rn,
  a.vl_total_comprimento, a.vl_total_kg_fase, a.vl_total_kg_neutro, a.vl_tracao_projeto_fase,
  a.vl_tracao_projeto_neutro, a.vl_x0, a.vl_x1, a.vl_xn, a.padrao, a.ativo, a.dt_cadastro, a.id_usuario,
  a.ds_usuario, a.data_hora_usuario
FROM segmento_media_tensao a
  LEFT JOIN segmento_media_tensao_dlo dlo ON dlo.id = a.id
  LEFT JOIN segmento_media_tensao_pat pat ON pat.id = a.id;
CREATE OR REPLACE VIEW vw_un_compensador_reativo AS SELECT
  a.id, a.descricao, a.arquivo_simbologia, a.banco_compensador, a.d_angulo, a.dt_instalacao, a.f_nox, a.f_noy,
  a.id_antigo, a.id_situacao_un_compensador_reativo, a.sg_situacao_un_compensador_reativo,
  a.ds_situacao_un_compensador_reativo, a.id_tipo_compensador_reativo, a.sg_tipo_compensador_reativo,
  a.ds_tipo_compensador_reativo, a.id_tipo_controle, a.sg_tipo_controle, a.ds_tipo_controle, a.id_tipo_grupo_tensao,
  a.sg_tipo_grupo_tensao, a.ds_tipo_grupo_tensao, a.id_tipo_unidade, a.sg_tipo_unidade, a.ds_tipo_unidade,
  a.id_tipo_unidade_seccionador, a.sg_tipo_unidade_seccionador, a.ds_tipo_unidade_seccionador, a.instalacao,
  a.t_angulo, a.texto, a.u_angulo, a.d_fixar, a.d_nox, a.d_noy, a.dt_desativacao,
  IFNULL(a.id_alimentador, dlo.id_alimentador) id_alimentador,
  IFNULL(a.sg_alimentador, dlo.sg_alimentador) sg_alimentador,
  IFNULL(a.ds_alimentador, dlo.ds_alimentador) ds_alimentador,
  IFNULL(a.id_conjunto_eletrico, dlo.id_conjunto_eletrico) id_conjunto_eletrico,
  IFNULL(a.sg_conjunto_eletrico, dlo.sg_conjunto_eletrico) sg_conjunto_eletrico,
  IFNULL(a.ds_conjunto_eletrico, dlo.ds_conjunto_eletrico) ds_conjunto_eletrico,
  IFNULL(a.id_distribuidora, dlo.id_distribuidora) id_distribuidora,
  IFNULL(a.sg_distribuidora, dlo.sg_distribuidora) sg_distribuidora,
  IFNULL(a.ds_distribuidora, dlo.ds_distribuidora) ds_distribuidora,
  IFNULL(a.id_ponto_notavel, dlo.id_ponto_notavel) id_ponto_notavel,
  IFNULL(a.sg_ponto_notavel, dlo.sg_ponto_notavel) sg_ponto_notavel,
  IFNULL(a.ds_ponto_notavel, dlo.ds_ponto_notavel) ds_ponto_notavel,
  IFNULL(a.id_proprietario, dlo.id_proprietario) id_proprietario,
  IFNULL(a.sg_proprietario, dlo.sg_proprietario) sg_proprietario,
  IFNULL(a.ds_proprietario, dlo.ds_proprietario) ds_proprietario, IFNULL(a.id_regiao, dlo.id_regiao) id_regiao,
  IFNULL(a.sg_regiao, dlo.sg_regiao) sg_regiao, IFNULL(a.ds_regiao, dlo.ds_regiao) ds_regiao,
  IFNULL(a.id_subestacao, dlo.id_subestacao) id_subestacao, IFNULL(a.sg_subestacao, dlo.sg_subestacao) sg_subestacao,
  IFNULL(a.ds_subestacao, dlo.ds_subestacao) ds_subestacao,
  IFNULL(a.id_tipo_capacidade_elo_fusivel, del.id_tipo_capacidade_elo_fusivel) id_tipo_capacidade_elo_fusivel,
  IFNULL(a.sg_tipo_capacidade_elo_fusivel, del.sg_tipo_capacidade_elo_fusivel) sg_tipo_capacidade_elo_fusivel,
  IFNULL(a.ds_tipo_capacidade_elo_fusivel, del.ds_tipo_capacidade_elo_fusivel) ds_tipo_capacidade_elo_fusivel,
  IFNULL(a.id_tipo_classe_tensao, del.id_tipo_classe_tensao) id_tipo_classe_tensao,
  IFNULL(a.ds_tipo_classe_tensao, del.ds_tipo_classe_tensao) ds_tipo_classe_tensao,
  IFNULL(a.vl_tipo_classe_tensao, del.vl_tipo_classe_tensao) vl_tipo_classe_tensao,
  IFNULL(a.id_tipo_fase_conexao, del.id_tipo_fase_conexao) id_tipo_fase_conexao,
  IFNULL(a.sg_tipo_fase_conexao, del.sg_tipo_fase_conexao) sg_tipo_fase_conexao,
  IFNULL(a.ds_tipo_fase_conexao, del.ds_tipo_fase_conexao) ds_tipo_fase_conexao,
  IFNULL(a.id_tipo_ligacao_compensador_reativo, del.id_tipo_ligacao_compensador_reativo) id_tipo_ligacao_compensador_reativo,
  IFNULL(a.sg_tipo_ligacao_compensador_reativo, del.sg_tipo_ligacao_compensador_reativo) sg_tipo_ligacao_compensador_reativo,
  IFNULL(a.ds_tipo_ligacao_compensador_reativo, del.ds_tipo_ligacao_compensador_reativo) ds_tipo_ligacao_compensador_reativo,
  IFNULL(a.id_tipo_potencia_reativa, del.id_tipo_potencia_reativa) id_tipo_potencia_reativa,
  IFNULL(a.ds_tipo_potencia_reativa, del.ds_tipo_potencia_reativa) ds_tipo_potencia_reativa,
  IFNULL(a.vl_tipo_potencia_reativa, del.vl_tipo_potencia_reativa) vl_tipo_potencia_reativa,
  IFNULL(a.id_tipo_tensao, del.id_tipo_tensao) id_tipo_tensao,
  IFNULL(a.ds_tipo_tensao, del.ds_tipo_tensao) ds_tipo_tensao,
  IFNULL(a.vl_tipo_tensao, del.vl_tipo_tensao) vl_tipo_tensao,
  IFNULL(a.id_un_transformador, dlo.id_un_transformador) id_un_transformador,
  IFNULL(a.ds_un_transformador, dlo.ds_un_transformador) ds_un_transformador,
  IFNULL(a.in_un_transformador, dlo.in_un_transformador) in_un_transformador, a.nr_placa,
  IFNULL(a.posicao, dlo.posicao) posicao, IFNULL(a.qt_fases, del.qt_fases) qt_fases, a.t_fixar, a.t_nox, a.t_noy,
  a.padrao, a.ativo, a.dt_cadastro, a.id_usuario, a.ds_usuario, a.data_hora_usuario
FROM un_compensador_reativo a
  LEFT JOIN un_compensador_reativo_del del ON del.id = a.id
  LEFT JOIN un_compensador_reativo_dlo dlo ON dlo.id = a.id;
CREATE OR REPLACE VIEW vw_un_consumidor AS SELECT
  a.id, a.descricao, a.arquivo_simbologia, a.conta, a.d_angulo, a.d_nox, a.d_noy, a.dt_conexao, a.e_nox, a.e_noy,
  a.f_nox, a.f_noy, a.id_antigo, a.id_grupo_tensao, a.sg_grupo_tensao, a.ds_grupo_tensao, a.id_posicao, a.sg_posicao,
  a.ds_posicao, a.id_posicao_un_consumidor, a.sg_posicao_un_consumidor, a.ds_posicao_un_consumidor, a.id_situacao,
  a.sg_situacao, a.ds_situacao, a.id_situacao_un_consumidor, a.sg_situacao_un_consumidor,
  a.ds_situacao_un_consumidor, a.id_tipo, a.sg_tipo, a.ds_tipo,
  IFNULL(a.id_tipo_classe, dft.id_tipo_classe) id_tipo_classe,
  IFNULL(a.sg_tipo_classe, dft.sg_tipo_classe) sg_tipo_classe,
  IFNULL(a.ds_tipo_classe, dft.ds_tipo_classe) ds_tipo_classe,
  IFNULL(a.id_tipo_classe_sub, dft.id_tipo_classe_sub) id_tipo_classe_sub,
  IFNULL(a.sg_tipo_classe_sub, dft.sg_tipo_classe_sub) sg_tipo_classe_sub,
  IFNULL(a.ds_tipo_classe_sub, dft.ds_tipo_classe_sub) ds_tipo_classe_sub, a.id_tipo_fase_conexao,
  a.sg_tipo_fase_conexao, a.ds_tipo_fase_conexao, a.id_tipo_grupo_tarifario, a.sg_tipo_grupo_tarifario,
  a.ds_tipo_grupo_tarifario, a.id_tipo_grupo_tensao, a.sg_tipo_grupo_tensao, a.ds_tipo_grupo_tensao,
  a.id_tipo_posto_horario, a.sg_tipo_posto_horario, a.ds_tipo_posto_horario, a.id_tipo_sistema_atendimento,
  a.sg_tipo_sistema_atendimento, a.ds_tipo_sistema_atendimento, a.id_tipo_tensao, a.ds_tipo_tensao, a.vl_tipo_tensao,
  a.id_tipo_unidade_consumidor, a.sg_tipo_unidade_consumidor, a.ds_tipo_unidade_consumidor, a.id_tipo_vip,
  a.sg_tipo_vip, a.ds_tipo_vip, a.livro, a.t_angulo, a.texto, a.vip_comercial, a.vip_tecnico, a.zlc, a.zona,
  IFNULL(a.complemento_endereco, dlo.complemento_endereco) complemento_endereco, a.d_fixar, a.distancia, a.dt_corte,
  a.dt_desativacao, a.dt_desligamento, a.dt_ligacao, IFNULL(a.id_alimentador, dlo.id_alimentador) id_alimentador,
  IFNULL(a.sg_alimentador, dlo.sg_alimentador) sg_alimentador,
  IFNULL(a.ds_alimentador, dlo.ds_alimentador) ds_alimentador, a.id_cep_bairro, a.ds_cep_bairro, a.id_cep_cidade,
  a.ds_cep_cidade, a.id_cep_distrito, a.ds_cep_distrito, a.id_cep_logradouro, a.ds_cep_logradouro, a.id_cep_uf,
  a.sg_cep_uf, a.ds_cep_uf, IFNULL(a.id_conjunto_eletrico, dlo.id_conjunto_eletrico) id_conjunto_eletrico,
  IFNULL(a.sg_conjunto_eletrico, dlo.sg_conjunto_eletrico) sg_conjunto_eletrico,
  IFNULL(a.ds_conjunto_eletrico, dlo.ds_conjunto_eletrico) ds_conjunto_eletrico, a.id_conjunto_medicao,
  a.sg_conjunto_medicao, a.ds_conjunto_medicao, IFNULL(a.id_distribuidora, dlo.id_distribuidora) id_distribuidora,
  IFNULL(a.sg_distribuidora, dlo.sg_distribuidora) sg_distribuidora,
  IFNULL(a.ds_distribuidora, dlo.ds_distribuidora) ds_distribuidora,
  IFNULL(a.id_eq_medidor, dlo.id_eq_medidor) id_eq_medidor, IFNULL(a.sg_eq_medidor, dlo.sg_eq_medidor) sg_eq_medidor,
  IFNULL(a.ds_eq_medidor, dlo.ds_eq_medidor) ds_eq_medidor, a.id_material_almox, a.ds_material_almox,
  a.id_material_almox_fase, a.ds_material_almox_fase, a.id_material_almox_neutro, a.ds_material_almox_neutro,
  IFNULL(a.id_ponto_notavel, dlo.id_ponto_notavel) id_ponto_notavel,
  IFNULL(a.sg_ponto_notavel, dlo.sg_ponto_notavel) sg_ponto_notavel,
  IFNULL(a.ds_ponto_notavel, dlo.ds_ponto_notavel) ds_ponto_notavel, a.id_proprietario, a.sg_proprietario,
  a.ds_proprietario, IFNULL(a.id_ramal_ligacao, dlo.id_ramal_ligacao) id_ramal_ligacao,
  IFNULL(a.sg_ramal_ligacao, dlo.sg_ramal_ligacao) sg_ramal_ligacao,
  IFNULL(a.ds_ramal_ligacao, dlo.ds_ramal_ligacao) ds_ramal_ligacao, IFNULL(a.id_regiao, dlo.id_regiao) id_regiao,
  IFNULL(a.sg_regiao, dlo.sg_regiao) sg_regiao, IFNULL(a.ds_regiao, dlo.ds_regiao) ds_regiao,
  IFNULL(a.id_subestacao, dlo.id_subestacao) id_subestacao, IFNULL(a.sg_subestacao, dlo.sg_subestacao) sg_subestacao,
  IFNULL(a.ds_subestacao, dlo.ds_subestacao) ds_subestacao, a.id_tipo_padrao_medicao, a.sg_tipo_padrao_medicao,
  a.ds_tipo_padrao_medicao, a.id_uc, IFNULL(a.id_un_seccionador, dlo.id_un_seccionador) id_un_seccionador,
  IFNULL(a.ds_un_seccionador, dlo.ds_un_seccionador) ds_un_seccionador,
  IFNULL(a.in_un_seccionador, dlo.in_un_seccionador) in_un_seccionador,
  COALESCE(a.id_un_transformador, dlo.id_un_transformador, dft.id_un_transformador) id_un_transformador,
  IFNULL(a.ds_un_transformador, dlo.ds_un_transformador) ds_un_transformador,
  IFNULL(a.in_un_transformador, dlo.in_un_transformador) in_un_transformador,
  IFNULL(a.nr_endereco, dlo.nr_endereco) nr_endereco, IFNULL(a.posicao, dlo.posicao) posicao, a.qt_fases, a.qt_fios,
  a.qtd_uc, a.rota, a.t_fixar, a.t_nox, a.t_noy, a.vl_comprimento, a.vl_total_comprimento, a.padrao, a.ativo,
  a.dt_cadastro, a.id_usuario, a.ds_usuario, a.data_hora_usuario
FROM un_consumidor a
  LEFT JOIN un_consumidor_dlo dlo ON dlo.id = a.id
  LEFT JOIN un_consumidor_dft dft ON dft.id = a.id;
CREATE OR REPLACE VIEW vw_un_regulador AS SELECT
  a.id, a.descricao, a.arquivo_simbologia, a.banco_regulador, a.d_angulo, a.dt_instalacao, a.f_nox, a.f_noy,
  a.id_antigo, a.id_situacao_un_regulador, a.sg_situacao_un_regulador, a.ds_situacao_un_regulador,
  a.id_tipo_grupo_tensao, a.sg_tipo_grupo_tensao, a.ds_tipo_grupo_tensao, a.id_tipo_operacao_regulador,
  a.sg_tipo_operacao_regulador, a.ds_tipo_operacao_regulador, a.id_tipo_unidade, a.sg_tipo_unidade,
  a.ds_tipo_unidade, a.instalacao, a.t_angulo, a.texto, a.u_angulo, a.c_nox, a.c_noy,
  IFNULL(a.cq_reativo, del.cq_reativo) cq_reativo, IFNULL(a.cq_reativo_polo, del.cq_reativo_polo) cq_reativo_polo,
  IFNULL(a.cq_resistivo, del.cq_resistivo) cq_resistivo,
  IFNULL(a.cq_resistivo_polo, del.cq_resistivo_polo) cq_resistivo_polo, a.d_fixar, a.d_nox, a.d_noy,
  a.dt_desativacao, IFNULL(a.fx_bloqueio, del.fx_bloqueio) fx_bloqueio,
  IFNULL(a.fx_regulacao, del.fx_regulacao) fx_regulacao, IFNULL(a.id_alimentador, dlo.id_alimentador) id_alimentador,
  IFNULL(a.sg_alimentador, dlo.sg_alimentador) sg_alimentador,
  IFNULL(a.ds_alimentador, dlo.ds_alimentador) ds_alimentador,
  IFNULL(a.id_conjunto_eletrico, dlo.id_conjunto_eletrico) id_conjunto_eletrico,
  IFNULL(a.sg_conjunto_eletrico, dlo.sg_conjunto_eletrico) sg_conjunto_eletrico,
  IFNULL(a.ds_conjunto_eletrico, dlo.ds_conjunto_eletrico) ds_conjunto_eletrico,
  IFNULL(a.id_distribuidora, dlo.id_distribuidora) id_distribuidora,
  IFNULL(a.sg_distribuidora, dlo.sg_distribuidora) sg_distribuidora,
  IFNULL(a.ds_distribuidora, dlo.ds_distribuidora) ds_distribuidora,
  IFNULL(a.id_ponto_notavel_1, dlo.id_ponto_notavel_1) id_ponto_notavel_1,
  IFNULL(a.sg_ponto_notavel_1, dlo.sg_ponto_notavel_1) sg_ponto_notavel_1,
  IFNULL(a.ds_ponto_notavel_1, dlo.ds_ponto_notavel_1) ds_ponto_notavel_1,
  IFNULL(a.id_ponto_notavel_2, dlo.id_ponto_notavel_2) id_ponto_notavel_2,
  IFNULL(a.sg_ponto_notavel_2, dlo.sg_ponto_notavel_2) sg_ponto_notavel_2,
  IFNULL(a.ds_ponto_notavel_2, dlo.ds_ponto_notavel_2) ds_ponto_notavel_2,
  IFNULL(a.id_proprietario, dlo.id_proprietario) id_proprietario,
  IFNULL(a.sg_proprietario, dlo.sg_proprietario) sg_proprietario,
  IFNULL(a.ds_proprietario, dlo.ds_proprietario) ds_proprietario, IFNULL(a.id_regiao, dlo.id_regiao) id_regiao,
  IFNULL(a.sg_regiao, dlo.sg_regiao) sg_regiao, IFNULL(a.ds_regiao, dlo.ds_regiao) ds_regiao,
  IFNULL(a.id_relacao_corrente_primario, del.id_relacao_corrente_primario) id_relacao_corrente_primario,
  IFNULL(a.ds_relacao_corrente_primario, del.ds_relacao_corrente_primario) ds_relacao_corrente_primario,
  IFNULL(a.id_relacao_corrente_secundario, del.id_relacao_corrente_secundario) id_relacao_corrente_secundario,
  IFNULL(a.ds_relacao_corrente_secundario, del.ds_relacao_corrente_secundario) ds_relacao_corrente_secundario,
  IFNULL(a.id_relacao_potencia_primario, del.id_relacao_potencia_primario) id_relacao_potencia_primario,
  IFNULL(a.ds_relacao_potencia_primario, del.ds_relacao_potencia_primario) ds_relacao_potencia_primario,
  IFNULL(a.id_relacao_potencia_secundario, del.id_relacao_potencia_secundario) id_relacao_potencia_secundario,
  IFNULL(a.ds_relacao_potencia_secundario, del.ds_relacao_potencia_secundario) ds_relacao_potencia_secundario,
  IFNULL(a.id_subestacao, dlo.id_subestacao) id_subestacao, IFNULL(a.sg_subestacao, dlo.sg_subestacao) sg_subestacao,
  IFNULL(a.ds_subestacao, dlo.ds_subestacao) ds_subestacao,
  IFNULL(a.id_tipo_classe_tensao, del.id_tipo_classe_tensao) id_tipo_classe_tensao,
  IFNULL(a.ds_tipo_classe_tensao, del.ds_tipo_classe_tensao) ds_tipo_classe_tensao,
  IFNULL(a.vl_tipo_classe_tensao, del.vl_tipo_classe_tensao) vl_tipo_classe_tensao,
  IFNULL(a.id_tipo_corrente, del.id_tipo_corrente) id_tipo_corrente,
  IFNULL(a.ds_tipo_corrente, del.ds_tipo_corrente) ds_tipo_corrente,
  IFNULL(a.vl_tipo_corrente, del.vl_tipo_corrente) vl_tipo_corrente,
  IFNULL(a.id_tipo_fase_conexao, del.id_tipo_fase_conexao) id_tipo_fase_conexao,
  IFNULL(a.sg_tipo_fase_conexao, del.sg_tipo_fase_conexao) sg_tipo_fase_conexao,
  IFNULL(a.ds_tipo_fase_conexao, del.ds_tipo_fase_conexao) ds_tipo_fase_conexao,
  IFNULL(a.id_tipo_ligacao_regulador, del.id_tipo_ligacao_regulador) id_tipo_ligacao_regulador,
  IFNULL(a.sg_tipo_ligacao_regulador, del.sg_tipo_ligacao_regulador) sg_tipo_ligacao_regulador,
  IFNULL(a.ds_tipo_ligacao_regulador, del.ds_tipo_ligacao_regulador) ds_tipo_ligacao_regulador,
  IFNULL(a.id_tipo_potencia_aparente, del.id_tipo_potencia_aparente) id_tipo_potencia_aparente,
  IFNULL(a.ds_tipo_potencia_aparente, del.ds_tipo_potencia_aparente) ds_tipo_potencia_aparente,
  IFNULL(a.vl_tipo_potencia_aparente, del.vl_tipo_potencia_aparente) vl_tipo_potencia_aparente,
  IFNULL(a.id_tipo_temporizador_regulador, del.id_tipo_temporizador_regulador) id_tipo_temporizador_regulador,
  IFNULL(a.sg_tipo_temporizador_regulador, del.sg_tipo_temporizador_regulador) sg_tipo_temporizador_regulador,
  IFNULL(a.ds_tipo_temporizador_regulador, del.ds_tipo_temporizador_regulador) ds_tipo_temporizador_regulador,
  IFNULL(a.id_tipo_tensao, del.id_tipo_tensao) id_tipo_tensao,
  IFNULL(a.ds_tipo_tensao, del.ds_tipo_tensao) ds_tipo_tensao,
  IFNULL(a.vl_tipo_tensao, del.vl_tipo_tensao) vl_tipo_tensao,
  IFNULL(a.insensibilidade, del.insensibilidade) insensibilidade, IFNULL(a.nr_placa, dlo.nr_placa) nr_placa,
  IFNULL(a.posicao_1, dlo.posicao_1) posicao_1, IFNULL(a.posicao_2, dlo.posicao_2) posicao_2,
  IFNULL(a.qt_degraus, del.qt_degraus) qt_degraus, IFNULL(a.qt_fases, del.qt_fases) qt_fases, a.t_fixar, a.t_nox,
  a.t_noy, IFNULL(a.temporizacao, del.temporizacao) temporizacao,
  IFNULL(a.utiliza_limitador_tensao, del.utiliza_limitador_tensao) utiliza_limitador_tensao,
  IFNULL(a.vl_maxima_tensao, del.vl_maxima_tensao) vl_maxima_tensao,
  IFNULL(a.vl_minima_tensao, del.vl_minima_tensao) vl_minima_tensao, IFNULL(a.vl_r, del.vl_r) vl_r,
  IFNULL(a.vl_xhl, del.vl_xhl) vl_xhl, a.padrao, a.ativo, a.dt_cadastro, a.id_usuario, a.ds_usuario,
  a.data_hora_usuario
FROM un_regulador a
  LEFT JOIN un_regulador_del del ON del.id = a.id
  LEFT JOIN un_regulador_dlo dlo ON dlo.id = a.id;
CREATE OR REPLACE VIEW vw_un_transformador AS SELECT
  a.id, a.descricao, a.arquivo_simbologia, a.banco_transformador, a.corta_circuito, a.d_angulo, a.dt_instalacao,
  a.f_nox, a.f_noy, a.id_antigo, a.id_situacao, a.sg_situacao, a.ds_situacao, a.id_situacao_un_transformador,
  a.sg_situacao_un_transformador, a.ds_situacao_un_transformador, a.id_tipo_configuracao, a.sg_tipo_configuracao,
  a.ds_tipo_configuracao, a.id_tipo_configuracao_circuito, a.sg_tipo_configuracao_circuito,
  a.ds_tipo_configuracao_circuito, a.id_tipo_posto, a.sg_tipo_posto, a.ds_tipo_posto, a.id_tipo_posto_transformacao,
  a.sg_tipo_posto_transformacao, a.ds_tipo_posto_transformacao, a.id_tipo_transformador, a.sg_tipo_transformador,
  a.ds_tipo_transformador, a.id_tipo_unidade, a.sg_tipo_unidade, a.ds_tipo_unidade, a.id_tipo_unidade_transformador,
  a.sg_tipo_unidade_transformador, a.ds_tipo_unidade_transformador,
  IFNULL(a.indice_termico, del.indice_termico) indice_termico, a.instalacao, a.mrt, a.t_angulo, a.texto, a.u_angulo,
  IFNULL(a.vl_r_at_primaria, del.vl_r_at_primaria) vl_r_at_primaria,
  IFNULL(a.vl_r_at_secundaria, del.vl_r_at_secundaria) vl_r_at_secundaria,
  IFNULL(a.vl_x_at_primaria, del.vl_x_at_primaria) vl_x_at_primaria,
  IFNULL(a.vl_x_at_secundaria, del.vl_x_at_secundaria) vl_x_at_secundaria, a.carregamento_fim, a.carregamento_ini,
  a.cia, a.d_fixar, a.d_nox, a.d_noy, a.dt_desativacao, IFNULL(a.id_alimentador, dlo.id_alimentador) id_alimentador,
  IFNULL(a.sg_alimentador, dlo.sg_alimentador) sg_alimentador,
  IFNULL(a.ds_alimentador, dlo.ds_alimentador) ds_alimentador,
  IFNULL(a.id_conjunto_eletrico, dlo.id_conjunto_eletrico) id_conjunto_eletrico,
  IFNULL(a.sg_conjunto_eletrico, dlo.sg_conjunto_eletrico) sg_conjunto_eletrico,
  IFNULL(a.ds_conjunto_eletrico, dlo.ds_conjunto_eletrico) ds_conjunto_eletrico,
  IFNULL(a.id_distribuidora, dlo.id_distribuidora) id_distribuidora,
  IFNULL(a.sg_distribuidora, dlo.sg_distribuidora) sg_distribuidora,
  IFNULL(a.ds_distribuidora, dlo.ds_distribuidora) ds_distribuidora,
  IFNULL(a.id_interrupcao_assimetrica, del.id_interrupcao_assimetrica) id_interrupcao_assimetrica,
  IFNULL(a.ds_interrupcao_assimetrica, del.ds_interrupcao_assimetrica) ds_interrupcao_assimetrica,
  IFNULL(a.vl_interrupcao_assimetrica, del.vl_interrupcao_assimetrica) vl_interrupcao_assimetrica,
  IFNULL(a.id_ponto_notavel, dlo.id_ponto_notavel) id_ponto_notavel,
  IFNULL(a.sg_ponto_notavel, dlo.sg_ponto_notavel) sg_ponto_notavel,
  IFNULL(a.ds_ponto_notavel, dlo.ds_ponto_notavel) ds_ponto_notavel,
  IFNULL(a.id_proprietario, dlo.id_proprietario) id_proprietario,
  IFNULL(a.sg_proprietario, dlo.sg_proprietario) sg_proprietario,
  IFNULL(a.ds_proprietario, dlo.ds_proprietario) ds_proprietario, IFNULL(a.id_regiao, dlo.id_regiao) id_regiao,
  IFNULL(a.sg_regiao, dlo.sg_regiao) sg_regiao, IFNULL(a.ds_regiao, dlo.ds_regiao) ds_regiao,
  IFNULL(a.id_subestacao, dlo.id_subestacao) id_subestacao, IFNULL(a.sg_subestacao, dlo.sg_subestacao) sg_subestacao,
  IFNULL(a.ds_subestacao, dlo.ds_subestacao) ds_subestacao,
  IFNULL(a.id_tipo_capacidade_elo_fusivel, del.id_tipo_capacidade_elo_fusivel) id_tipo_capacidade_elo_fusivel,
  IFNULL(a.sg_tipo_capacidade_elo_fusivel, del.sg_tipo_capacidade_elo_fusivel) sg_tipo_capacidade_elo_fusivel,
  IFNULL(a.ds_tipo_capacidade_elo_fusivel, del.ds_tipo_capacidade_elo_fusivel) ds_tipo_capacidade_elo_fusivel,
  IFNULL(a.id_tipo_corrente, del.id_tipo_corrente) id_tipo_corrente,
  IFNULL(a.ds_tipo_corrente, del.ds_tipo_corrente) ds_tipo_corrente,
  IFNULL(a.vl_tipo_corrente, del.vl_tipo_corrente) vl_tipo_corrente,
  IFNULL(a.id_tipo_fase_conexao_primaria, del.id_tipo_fase_conexao_primaria) id_tipo_fase_conexao_primaria,
  IFNULL(a.sg_tipo_fase_conexao_primaria, del.sg_tipo_fase_conexao_primaria) sg_tipo_fase_conexao_primaria,
  IFNULL(a.ds_tipo_fase_conexao_primaria, del.ds_tipo_fase_conexao_primaria) ds_tipo_fase_conexao_primaria,
  IFNULL(a.id_tipo_fase_conexao_secundaria, del.id_tipo_fase_conexao_secundaria) id_tipo_fase_conexao_secundaria,
  IFNULL(a.sg_tipo_fase_conexao_secundaria, del.sg_tipo_fase_conexao_secundaria) sg_tipo_fase_conexao_secundaria,
  IFNULL(a.ds_tipo_fase_conexao_secundaria, del.ds_tipo_fase_conexao_secundaria) ds_tipo_fase_conexao_secundaria,
  IFNULL(a.id_tipo_fase_conexao_terciaria, del.id_tipo_fase_conexao_terciaria) id_tipo_fase_conexao_terciaria,
  IFNULL(a.sg_tipo_fase_conexao_terciaria, del.sg_tipo_fase_conexao_terciaria) sg_tipo_fase_conexao_terciaria,
  IFNULL(a.ds_tipo_fase_conexao_terciaria, del.ds_tipo_fase_conexao_terciaria) ds_tipo_fase_conexao_terciaria,
  IFNULL(a.id_tipo_ligacao_interna_transformador, del.id_tipo_ligacao_interna_transformador) id_tipo_ligacao_interna_transformador,
  IFNULL(a.sg_tipo_ligacao_interna_transformador, del.sg_tipo_ligacao_interna_transformador) sg_tipo_ligacao_interna_transformador,
  IFNULL(a.ds_tipo_ligacao_interna_transformador, del.ds_tipo_ligacao_interna_transformador) ds_tipo_ligacao_interna_transformador,
  IFNULL(a.id_tipo_potencia_aparente, del.id_tipo_potencia_aparente) id_tipo_potencia_aparente,
  IFNULL(a.ds_tipo_potencia_aparente, del.ds_tipo_potencia_aparente) ds_tipo_potencia_aparente,
  IFNULL(a.vl_tipo_potencia_aparente, del.vl_tipo_potencia_aparente) vl_tipo_potencia_aparente,
  IFNULL(a.id_un_seccionador, dlo.id_un_seccionador) id_un_seccionador,
  IFNULL(a.ds_un_seccionador, dlo.ds_un_seccionador) ds_un_seccionador,
  IFNULL(a.in_un_seccionador, dlo.in_un_seccionador) in_un_seccionador, IFNULL(a.nr_placa, dlo.nr_placa) nr_placa,
  IFNULL(a.posicao, dlo.posicao) posicao, IFNULL(a.qt_fases, del.qt_fases) qt_fases, a.t_fixar, a.t_nox, a.t_noy,
  IFNULL(a.x1, del.x1) x1, IFNULL(a.x2, del.x2) x2, IFNULL(a.x3, del.x3) x3, a.id_tipo_tensao_secundaria, a.padrao,
  a.ativo, a.dt_cadastro, a.id_usuario, a.ds_usuario, a.data_hora_usuario
FROM un_transformador a
  LEFT JOIN un_transformador_del del ON del.id = a.id
  LEFT JOIN un_transformador_dlo dlo ON dlo.id = a.id;
