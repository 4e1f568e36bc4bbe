Partial Class frm_Importa_Dados_Novo
    Inherits System.Windows.Forms.Form

    'Comentário:: NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Comentário:: Pode ser modificado usando o Windows Form Designer.  
    'Comentário:: Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gbx_Relacao_Tabelas = New System.Windows.Forms.GroupBox()
        Me.Btn_Arruma_Caracteristica = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Btn_Importa_Usuo_Mutuo = New System.Windows.Forms.Button()
        Me.Btn_Importa_Pn_Estruturas = New System.Windows.Forms.Button()
        Me.btn_DePara_Pn_Grupo_Material = New System.Windows.Forms.Button()
        Me.btn_DePara_Pn_Unidade_Material = New System.Windows.Forms.Button()
        Me.Btn_Importa_Medidores = New System.Windows.Forms.Button()
        Me.Btn_Ajusta_Siglas_Descricao = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Temporizador_Regulador = New System.Windows.Forms.Button()
        Me.btn_DePara_Relacao_Potencia_Secundario_Regulador = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Classe_Tensao_Eq_Regulador = New System.Windows.Forms.Button()
        Me.btn_DePara_Relacao_Potencia_Primario_Regulador = New System.Windows.Forms.Button()
        Me.btn_DePara_Relacao_Corrente_Secundario_Regulador = New System.Windows.Forms.Button()
        Me.btn_DePara_Relacao_Corrente_Primario_Regulador = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Ligacao_Regulador = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Corrente_Un_Regulador = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Tensao_Un_Regulador = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Classe_Tensao_Un_Regulador = New System.Windows.Forms.Button()
        Me.btn_DePara_Relacao_Potencia_Eq_Regulador = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Potencia_Aparente_Eq_Regulador = New System.Windows.Forms.Button()
        Me.btn_DePara_Relacao_Corrente_Eq_Regulador = New System.Windows.Forms.Button()
        Me.btn_DePara_Condutor_Bitola_Neutro = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Fase_SMediaTensao = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Corrente_Medidor = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Tensao_Medidor = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Grupo_Tarifario = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Potencia_Iluminacao = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Classe_Sub = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Potencia_Aparente_Trafo = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Classe = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Tensao_Consumidor = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Eq_Partida_Iluminacao = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Controle_Iluminacao = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Corrente_Chave = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Braco_Luminaria = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Trecho_Segmento = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Lampada = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Posto_Transformacao = New System.Windows.Forms.Button()
        Me.btn_DePara_Situacao_Eq_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Unidade_Transformador = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Tensao_Secundaria = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Bypass = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Tensao_Primaria = New System.Windows.Forms.Button()
        Me.btn_DePara_Posicao_Eq_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.btn_DePara_Posicao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Natureza_Segmento = New System.Windows.Forms.Button()
        Me.btn_DePara_Situacao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.btn_DePara_Estrutura_Tipo = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Ligacao_Interna_Transformador = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Jumper_Segmento = New System.Windows.Forms.Button()
        Me.btn_DePara_Potencia_Perdas_Trafo = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Ligacao_Transformador = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Controle = New System.Windows.Forms.Button()
        Me.btn_DePara_Condutor_Geometria = New System.Windows.Forms.Button()
        Me.btn_DePara_Condutor_Bitola_Fase = New System.Windows.Forms.Button()
        Me.btn_DePara_Estrutura_Material = New System.Windows.Forms.Button()
        Me.btn_DePara_Condutor_Formacao = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Posicao_Estado_Operacao = New System.Windows.Forms.Button()
        Me.btn_DePara_Condutor_Material = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Subestacao = New System.Windows.Forms.Button()
        Me.btn_DePara_Condutor_Isolacao = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Posicao_Normal_Operacao = New System.Windows.Forms.Button()
        Me.btn_DePara_Estrutura_Altura = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Seccionador = New System.Windows.Forms.Button()
        Me.btn_DePara_Estrutura_Esforco = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Local_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Ponto_Notavel = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.btn_DePara_Proprietario = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Corrente = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.btn_DePara_Logradouros = New System.Windows.Forms.Button()
        Me.stsBarraSituacao = New System.Windows.Forms.StatusStrip()
        Me.pgb = New System.Windows.Forms.ToolStripProgressBar()
        Me.tsslblPerc = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslblInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pgb_Update = New System.Windows.Forms.ToolStripProgressBar()
        Me.tsslblPerc_Update = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslblInfo_Update = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btn_Inicia_Importacao_Na_Sequencia = New System.Windows.Forms.Button()
        Me.txt_Erro_Importacao = New System.Windows.Forms.TextBox()
        Me.gbx_Check_Importacao = New System.Windows.Forms.GroupBox()
        Me.chk_Importa_Estais = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Uso_Mutuo = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Pn_Estruturas = New System.Windows.Forms.CheckBox()
        Me.Chk_Secreto = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Poligonal = New System.Windows.Forms.CheckBox()
        Me.chk_Marca_Desmarca_Todos = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Transformador_Medida = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Ramal_Ligacao = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Un_Consumidor = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Eq_Medidor = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Ponto_Iluminacao = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Segmento_Baixa_Tensao = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Compensador_Reativo_Eq_Un = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Transformador_Eq_Un = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Regulador_Eq_Un = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Seccionador_Eq_Un = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Segmento_Media_Tensao = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Segmento_Condutor = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Alimentador = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Barramento = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Subestacao = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Ponto_Notavel = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Caracteristicas_Poste = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Conjunto_Eletrico = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Interrupcao_Assimetrica = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Fabricante = New System.Windows.Forms.CheckBox()
        Me.chk_Importa_Cep_Logradouros = New System.Windows.Forms.CheckBox()
        Me.Tcl_Principal = New System.Windows.Forms.TabControl()
        Me.Tcl_Principal_Tpg_Relacionamento = New System.Windows.Forms.TabPage()
        Me.Tcl_Principal_Tpg_Conversao = New System.Windows.Forms.TabPage()
        Me.Gbx_Avisos = New System.Windows.Forms.GroupBox()
        Me.chk_Importa_Reles = New System.Windows.Forms.CheckBox()
        Me.Chk_Ajusta_Siglas = New System.Windows.Forms.CheckBox()
        Me.gbx_Relacao_Tabelas.SuspendLayout()
        Me.stsBarraSituacao.SuspendLayout()
        Me.gbx_Check_Importacao.SuspendLayout()
        Me.Tcl_Principal.SuspendLayout()
        Me.Tcl_Principal_Tpg_Relacionamento.SuspendLayout()
        Me.Tcl_Principal_Tpg_Conversao.SuspendLayout()
        Me.Gbx_Avisos.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbx_Relacao_Tabelas
        '
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.Chk_Ajusta_Siglas)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.Btn_Arruma_Caracteristica)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.Button1)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.Btn_Importa_Usuo_Mutuo)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.Btn_Importa_Pn_Estruturas)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Pn_Grupo_Material)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Pn_Unidade_Material)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.Btn_Importa_Medidores)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.Btn_Ajusta_Siglas_Descricao)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Temporizador_Regulador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Relacao_Potencia_Secundario_Regulador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Classe_Tensao_Eq_Regulador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Relacao_Potencia_Primario_Regulador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Relacao_Corrente_Secundario_Regulador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Relacao_Corrente_Primario_Regulador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Ligacao_Regulador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Corrente_Un_Regulador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Tensao_Un_Regulador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Classe_Tensao_Un_Regulador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Relacao_Potencia_Eq_Regulador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Potencia_Aparente_Eq_Regulador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Relacao_Corrente_Eq_Regulador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Condutor_Bitola_Neutro)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Fase_SMediaTensao)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Corrente_Medidor)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Tensao_Medidor)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Grupo_Tarifario)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Potencia_Iluminacao)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Classe_Sub)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Potencia_Aparente_Trafo)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Classe)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Tensao_Consumidor)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Eq_Partida_Iluminacao)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Compensador_Reativo)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Controle_Iluminacao)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Corrente_Chave)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Braco_Luminaria)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Trecho_Segmento)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Lampada)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Posto_Transformacao)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Situacao_Eq_Compensador_Reativo)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Unidade_Transformador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Tensao_Secundaria)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Bypass)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Tensao_Primaria)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Posicao_Eq_Compensador_Reativo)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Posicao_Eq_Transformador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Natureza_Segmento)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Situacao_Eq_Transformador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Estrutura_Tipo)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Ligacao_Interna_Transformador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Jumper_Segmento)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Potencia_Perdas_Trafo)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Ligacao_Transformador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Controle)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Condutor_Geometria)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Condutor_Bitola_Fase)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Estrutura_Material)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Condutor_Formacao)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Posicao_Estado_Operacao)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Condutor_Material)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Subestacao)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Condutor_Isolacao)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Posicao_Normal_Operacao)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Estrutura_Altura)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Seccionador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Estrutura_Esforco)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Eq_Seccionador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Fase_Conexao)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Local_Eq_Seccionador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Ponto_Notavel)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Meio_Isolante)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Proprietario)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Corrente)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Unidade)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Tipo_Classe_Tensao)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.btn_DePara_Logradouros)
        Me.gbx_Relacao_Tabelas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbx_Relacao_Tabelas.Location = New System.Drawing.Point(3, 3)
        Me.gbx_Relacao_Tabelas.Name = "gbx_Relacao_Tabelas"
        Me.gbx_Relacao_Tabelas.Size = New System.Drawing.Size(964, 675)
        Me.gbx_Relacao_Tabelas.TabIndex = 0
        Me.gbx_Relacao_Tabelas.TabStop = False
        Me.gbx_Relacao_Tabelas.Text = "Relaciona as tabelas (DE>>PARA)"
        '
        'Btn_Arruma_Caracteristica
        '
        Me.Btn_Arruma_Caracteristica.Location = New System.Drawing.Point(804, 235)
        Me.Btn_Arruma_Caracteristica.Name = "Btn_Arruma_Caracteristica"
        Me.Btn_Arruma_Caracteristica.Size = New System.Drawing.Size(127, 39)
        Me.Btn_Arruma_Caracteristica.TabIndex = 77
        Me.Btn_Arruma_Caracteristica.Text = "Arruma_Caracteristica"
        Me.Btn_Arruma_Caracteristica.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(564, 477)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 27)
        Me.Button1.TabIndex = 76
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Btn_Importa_Usuo_Mutuo
        '
        Me.Btn_Importa_Usuo_Mutuo.Location = New System.Drawing.Point(810, 495)
        Me.Btn_Importa_Usuo_Mutuo.Name = "Btn_Importa_Usuo_Mutuo"
        Me.Btn_Importa_Usuo_Mutuo.Size = New System.Drawing.Size(104, 25)
        Me.Btn_Importa_Usuo_Mutuo.TabIndex = 75
        Me.Btn_Importa_Usuo_Mutuo.Text = "Uso Mutuo"
        Me.Btn_Importa_Usuo_Mutuo.UseVisualStyleBackColor = True
        '
        'Btn_Importa_Pn_Estruturas
        '
        Me.Btn_Importa_Pn_Estruturas.Location = New System.Drawing.Point(810, 464)
        Me.Btn_Importa_Pn_Estruturas.Name = "Btn_Importa_Pn_Estruturas"
        Me.Btn_Importa_Pn_Estruturas.Size = New System.Drawing.Size(104, 25)
        Me.Btn_Importa_Pn_Estruturas.TabIndex = 74
        Me.Btn_Importa_Pn_Estruturas.Text = "Pn_Estruturas"
        Me.Btn_Importa_Pn_Estruturas.UseVisualStyleBackColor = True
        '
        'btn_DePara_Pn_Grupo_Material
        '
        Me.btn_DePara_Pn_Grupo_Material.Location = New System.Drawing.Point(468, 344)
        Me.btn_DePara_Pn_Grupo_Material.Name = "btn_DePara_Pn_Grupo_Material"
        Me.btn_DePara_Pn_Grupo_Material.Size = New System.Drawing.Size(234, 23)
        Me.btn_DePara_Pn_Grupo_Material.TabIndex = 73
        Me.btn_DePara_Pn_Grupo_Material.Text = "71 - Pn Grupo Material"
        Me.btn_DePara_Pn_Grupo_Material.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Pn_Grupo_Material.UseVisualStyleBackColor = True
        '
        'btn_DePara_Pn_Unidade_Material
        '
        Me.btn_DePara_Pn_Unidade_Material.Location = New System.Drawing.Point(468, 321)
        Me.btn_DePara_Pn_Unidade_Material.Name = "btn_DePara_Pn_Unidade_Material"
        Me.btn_DePara_Pn_Unidade_Material.Size = New System.Drawing.Size(234, 23)
        Me.btn_DePara_Pn_Unidade_Material.TabIndex = 72
        Me.btn_DePara_Pn_Unidade_Material.Text = "70 - Pn Unidade Material"
        Me.btn_DePara_Pn_Unidade_Material.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Pn_Unidade_Material.UseVisualStyleBackColor = True
        '
        'Btn_Importa_Medidores
        '
        Me.Btn_Importa_Medidores.Location = New System.Drawing.Point(823, 437)
        Me.Btn_Importa_Medidores.Name = "Btn_Importa_Medidores"
        Me.Btn_Importa_Medidores.Size = New System.Drawing.Size(91, 21)
        Me.Btn_Importa_Medidores.TabIndex = 71
        Me.Btn_Importa_Medidores.Text = "Medidores"
        Me.Btn_Importa_Medidores.UseVisualStyleBackColor = True
        '
        'Btn_Ajusta_Siglas_Descricao
        '
        Me.Btn_Ajusta_Siglas_Descricao.Location = New System.Drawing.Point(809, 643)
        Me.Btn_Ajusta_Siglas_Descricao.Name = "Btn_Ajusta_Siglas_Descricao"
        Me.Btn_Ajusta_Siglas_Descricao.Size = New System.Drawing.Size(149, 23)
        Me.Btn_Ajusta_Siglas_Descricao.TabIndex = 70
        Me.Btn_Ajusta_Siglas_Descricao.Text = "Pós Importação"
        Me.Btn_Ajusta_Siglas_Descricao.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Temporizador_Regulador
        '
        Me.btn_DePara_Tipo_Temporizador_Regulador.Location = New System.Drawing.Point(468, 298)
        Me.btn_DePara_Tipo_Temporizador_Regulador.Name = "btn_DePara_Tipo_Temporizador_Regulador"
        Me.btn_DePara_Tipo_Temporizador_Regulador.Size = New System.Drawing.Size(234, 23)
        Me.btn_DePara_Tipo_Temporizador_Regulador.TabIndex = 69
        Me.btn_DePara_Tipo_Temporizador_Regulador.Text = "69 - Tipo Temporizador Regulador"
        Me.btn_DePara_Tipo_Temporizador_Regulador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Temporizador_Regulador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Relacao_Potencia_Secundario_Regulador
        '
        Me.btn_DePara_Relacao_Potencia_Secundario_Regulador.Location = New System.Drawing.Point(468, 275)
        Me.btn_DePara_Relacao_Potencia_Secundario_Regulador.Name = "btn_DePara_Relacao_Potencia_Secundario_Regulador"
        Me.btn_DePara_Relacao_Potencia_Secundario_Regulador.Size = New System.Drawing.Size(234, 23)
        Me.btn_DePara_Relacao_Potencia_Secundario_Regulador.TabIndex = 68
        Me.btn_DePara_Relacao_Potencia_Secundario_Regulador.Text = "68 - Relação Potência Sec. Un Regulador"
        Me.btn_DePara_Relacao_Potencia_Secundario_Regulador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Relacao_Potencia_Secundario_Regulador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Classe_Tensao_Eq_Regulador
        '
        Me.btn_DePara_Tipo_Classe_Tensao_Eq_Regulador.Location = New System.Drawing.Point(468, 22)
        Me.btn_DePara_Tipo_Classe_Tensao_Eq_Regulador.Name = "btn_DePara_Tipo_Classe_Tensao_Eq_Regulador"
        Me.btn_DePara_Tipo_Classe_Tensao_Eq_Regulador.Size = New System.Drawing.Size(234, 23)
        Me.btn_DePara_Tipo_Classe_Tensao_Eq_Regulador.TabIndex = 56
        Me.btn_DePara_Tipo_Classe_Tensao_Eq_Regulador.Text = "57 - Tipo Classe Tensão Eq Regulador"
        Me.btn_DePara_Tipo_Classe_Tensao_Eq_Regulador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Classe_Tensao_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Relacao_Potencia_Primario_Regulador
        '
        Me.btn_DePara_Relacao_Potencia_Primario_Regulador.Location = New System.Drawing.Point(468, 252)
        Me.btn_DePara_Relacao_Potencia_Primario_Regulador.Name = "btn_DePara_Relacao_Potencia_Primario_Regulador"
        Me.btn_DePara_Relacao_Potencia_Primario_Regulador.Size = New System.Drawing.Size(234, 23)
        Me.btn_DePara_Relacao_Potencia_Primario_Regulador.TabIndex = 67
        Me.btn_DePara_Relacao_Potencia_Primario_Regulador.Text = "67 - Relação Potência Pri. Un Regulador"
        Me.btn_DePara_Relacao_Potencia_Primario_Regulador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Relacao_Potencia_Primario_Regulador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Relacao_Corrente_Secundario_Regulador
        '
        Me.btn_DePara_Relacao_Corrente_Secundario_Regulador.Location = New System.Drawing.Point(468, 229)
        Me.btn_DePara_Relacao_Corrente_Secundario_Regulador.Name = "btn_DePara_Relacao_Corrente_Secundario_Regulador"
        Me.btn_DePara_Relacao_Corrente_Secundario_Regulador.Size = New System.Drawing.Size(234, 23)
        Me.btn_DePara_Relacao_Corrente_Secundario_Regulador.TabIndex = 66
        Me.btn_DePara_Relacao_Corrente_Secundario_Regulador.Text = "66 - Relação Corrente Sec. Regulador"
        Me.btn_DePara_Relacao_Corrente_Secundario_Regulador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Relacao_Corrente_Secundario_Regulador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Relacao_Corrente_Primario_Regulador
        '
        Me.btn_DePara_Relacao_Corrente_Primario_Regulador.Location = New System.Drawing.Point(468, 206)
        Me.btn_DePara_Relacao_Corrente_Primario_Regulador.Name = "btn_DePara_Relacao_Corrente_Primario_Regulador"
        Me.btn_DePara_Relacao_Corrente_Primario_Regulador.Size = New System.Drawing.Size(234, 23)
        Me.btn_DePara_Relacao_Corrente_Primario_Regulador.TabIndex = 65
        Me.btn_DePara_Relacao_Corrente_Primario_Regulador.Text = "65 - Relação Corrente Pri. Regulador"
        Me.btn_DePara_Relacao_Corrente_Primario_Regulador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Relacao_Corrente_Primario_Regulador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Ligacao_Regulador
        '
        Me.btn_DePara_Tipo_Ligacao_Regulador.Location = New System.Drawing.Point(468, 183)
        Me.btn_DePara_Tipo_Ligacao_Regulador.Name = "btn_DePara_Tipo_Ligacao_Regulador"
        Me.btn_DePara_Tipo_Ligacao_Regulador.Size = New System.Drawing.Size(234, 23)
        Me.btn_DePara_Tipo_Ligacao_Regulador.TabIndex = 64
        Me.btn_DePara_Tipo_Ligacao_Regulador.Text = "64 - Tipo Ligação Regulador"
        Me.btn_DePara_Tipo_Ligacao_Regulador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Ligacao_Regulador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Corrente_Un_Regulador
        '
        Me.btn_DePara_Tipo_Corrente_Un_Regulador.Location = New System.Drawing.Point(468, 160)
        Me.btn_DePara_Tipo_Corrente_Un_Regulador.Name = "btn_DePara_Tipo_Corrente_Un_Regulador"
        Me.btn_DePara_Tipo_Corrente_Un_Regulador.Size = New System.Drawing.Size(234, 23)
        Me.btn_DePara_Tipo_Corrente_Un_Regulador.TabIndex = 63
        Me.btn_DePara_Tipo_Corrente_Un_Regulador.Text = "63 - Tipo Corrente Un Regulador"
        Me.btn_DePara_Tipo_Corrente_Un_Regulador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Corrente_Un_Regulador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Tensao_Un_Regulador
        '
        Me.btn_DePara_Tipo_Tensao_Un_Regulador.Location = New System.Drawing.Point(468, 137)
        Me.btn_DePara_Tipo_Tensao_Un_Regulador.Name = "btn_DePara_Tipo_Tensao_Un_Regulador"
        Me.btn_DePara_Tipo_Tensao_Un_Regulador.Size = New System.Drawing.Size(234, 23)
        Me.btn_DePara_Tipo_Tensao_Un_Regulador.TabIndex = 62
        Me.btn_DePara_Tipo_Tensao_Un_Regulador.Text = "62 - Tipo Tensão Un Regulador"
        Me.btn_DePara_Tipo_Tensao_Un_Regulador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Tensao_Un_Regulador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Classe_Tensao_Un_Regulador
        '
        Me.btn_DePara_Tipo_Classe_Tensao_Un_Regulador.Location = New System.Drawing.Point(468, 114)
        Me.btn_DePara_Tipo_Classe_Tensao_Un_Regulador.Name = "btn_DePara_Tipo_Classe_Tensao_Un_Regulador"
        Me.btn_DePara_Tipo_Classe_Tensao_Un_Regulador.Size = New System.Drawing.Size(234, 23)
        Me.btn_DePara_Tipo_Classe_Tensao_Un_Regulador.TabIndex = 61
        Me.btn_DePara_Tipo_Classe_Tensao_Un_Regulador.Text = "61 - Tipo Classe Tensão Un Regulador"
        Me.btn_DePara_Tipo_Classe_Tensao_Un_Regulador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Classe_Tensao_Un_Regulador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Relacao_Potencia_Eq_Regulador
        '
        Me.btn_DePara_Relacao_Potencia_Eq_Regulador.Location = New System.Drawing.Point(468, 91)
        Me.btn_DePara_Relacao_Potencia_Eq_Regulador.Name = "btn_DePara_Relacao_Potencia_Eq_Regulador"
        Me.btn_DePara_Relacao_Potencia_Eq_Regulador.Size = New System.Drawing.Size(234, 23)
        Me.btn_DePara_Relacao_Potencia_Eq_Regulador.TabIndex = 59
        Me.btn_DePara_Relacao_Potencia_Eq_Regulador.Text = "60 - Relação de Potência Eq Regulador"
        Me.btn_DePara_Relacao_Potencia_Eq_Regulador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Relacao_Potencia_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Potencia_Aparente_Eq_Regulador
        '
        Me.btn_DePara_Tipo_Potencia_Aparente_Eq_Regulador.Location = New System.Drawing.Point(468, 68)
        Me.btn_DePara_Tipo_Potencia_Aparente_Eq_Regulador.Name = "btn_DePara_Tipo_Potencia_Aparente_Eq_Regulador"
        Me.btn_DePara_Tipo_Potencia_Aparente_Eq_Regulador.Size = New System.Drawing.Size(234, 23)
        Me.btn_DePara_Tipo_Potencia_Aparente_Eq_Regulador.TabIndex = 58
        Me.btn_DePara_Tipo_Potencia_Aparente_Eq_Regulador.Text = "59 - Tipo Potência Aparente Eq Regulador"
        Me.btn_DePara_Tipo_Potencia_Aparente_Eq_Regulador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Potencia_Aparente_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Relacao_Corrente_Eq_Regulador
        '
        Me.btn_DePara_Relacao_Corrente_Eq_Regulador.Location = New System.Drawing.Point(468, 45)
        Me.btn_DePara_Relacao_Corrente_Eq_Regulador.Name = "btn_DePara_Relacao_Corrente_Eq_Regulador"
        Me.btn_DePara_Relacao_Corrente_Eq_Regulador.Size = New System.Drawing.Size(234, 23)
        Me.btn_DePara_Relacao_Corrente_Eq_Regulador.TabIndex = 57
        Me.btn_DePara_Relacao_Corrente_Eq_Regulador.Text = "58 - Relação de Corrente Eq Regulador"
        Me.btn_DePara_Relacao_Corrente_Eq_Regulador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Relacao_Corrente_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Condutor_Bitola_Neutro
        '
        Me.btn_DePara_Condutor_Bitola_Neutro.Location = New System.Drawing.Point(4, 620)
        Me.btn_DePara_Condutor_Bitola_Neutro.Name = "btn_DePara_Condutor_Bitola_Neutro"
        Me.btn_DePara_Condutor_Bitola_Neutro.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Condutor_Bitola_Neutro.TabIndex = 55
        Me.btn_DePara_Condutor_Bitola_Neutro.Text = "27 - Condutor Bitola Neutro"
        Me.btn_DePara_Condutor_Bitola_Neutro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Condutor_Bitola_Neutro.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Fase_SMediaTensao
        '
        Me.btn_DePara_Tipo_Fase_SMediaTensao.Location = New System.Drawing.Point(236, 643)
        Me.btn_DePara_Tipo_Fase_SMediaTensao.Name = "btn_DePara_Tipo_Fase_SMediaTensao"
        Me.btn_DePara_Tipo_Fase_SMediaTensao.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Fase_SMediaTensao.TabIndex = 54
        Me.btn_DePara_Tipo_Fase_SMediaTensao.Text = "56 - Tipo Fase Conexão Média Tensão"
        Me.btn_DePara_Tipo_Fase_SMediaTensao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Fase_SMediaTensao.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Corrente_Medidor
        '
        Me.btn_DePara_Tipo_Corrente_Medidor.Location = New System.Drawing.Point(236, 620)
        Me.btn_DePara_Tipo_Corrente_Medidor.Name = "btn_DePara_Tipo_Corrente_Medidor"
        Me.btn_DePara_Tipo_Corrente_Medidor.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Corrente_Medidor.TabIndex = 53
        Me.btn_DePara_Tipo_Corrente_Medidor.Text = "55 - Tipo Corrente Nominal Medidor"
        Me.btn_DePara_Tipo_Corrente_Medidor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Corrente_Medidor.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Tensao_Medidor
        '
        Me.btn_DePara_Tipo_Tensao_Medidor.Location = New System.Drawing.Point(236, 597)
        Me.btn_DePara_Tipo_Tensao_Medidor.Name = "btn_DePara_Tipo_Tensao_Medidor"
        Me.btn_DePara_Tipo_Tensao_Medidor.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Tensao_Medidor.TabIndex = 52
        Me.btn_DePara_Tipo_Tensao_Medidor.Text = "54 - Tipo Tensão Nominal Medidor"
        Me.btn_DePara_Tipo_Tensao_Medidor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Tensao_Medidor.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Grupo_Tarifario
        '
        Me.btn_DePara_Tipo_Grupo_Tarifario.Location = New System.Drawing.Point(236, 574)
        Me.btn_DePara_Tipo_Grupo_Tarifario.Name = "btn_DePara_Tipo_Grupo_Tarifario"
        Me.btn_DePara_Tipo_Grupo_Tarifario.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Grupo_Tarifario.TabIndex = 51
        Me.btn_DePara_Tipo_Grupo_Tarifario.Text = "53 - Tipo Grupo Tarifário"
        Me.btn_DePara_Tipo_Grupo_Tarifario.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Grupo_Tarifario.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Potencia_Iluminacao
        '
        Me.btn_DePara_Tipo_Potencia_Iluminacao.Location = New System.Drawing.Point(236, 482)
        Me.btn_DePara_Tipo_Potencia_Iluminacao.Name = "btn_DePara_Tipo_Potencia_Iluminacao"
        Me.btn_DePara_Tipo_Potencia_Iluminacao.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Potencia_Iluminacao.TabIndex = 47
        Me.btn_DePara_Tipo_Potencia_Iluminacao.Text = "49 - Tipo Potência Iluminação"
        Me.btn_DePara_Tipo_Potencia_Iluminacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Potencia_Iluminacao.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Classe_Sub
        '
        Me.btn_DePara_Tipo_Classe_Sub.Location = New System.Drawing.Point(236, 551)
        Me.btn_DePara_Tipo_Classe_Sub.Name = "btn_DePara_Tipo_Classe_Sub"
        Me.btn_DePara_Tipo_Classe_Sub.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Classe_Sub.TabIndex = 50
        Me.btn_DePara_Tipo_Classe_Sub.Text = "52 - Tipo Sub Classe"
        Me.btn_DePara_Tipo_Classe_Sub.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Classe_Sub.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Potencia_Aparente_Trafo
        '
        Me.btn_DePara_Tipo_Potencia_Aparente_Trafo.Location = New System.Drawing.Point(236, 367)
        Me.btn_DePara_Tipo_Potencia_Aparente_Trafo.Name = "btn_DePara_Tipo_Potencia_Aparente_Trafo"
        Me.btn_DePara_Tipo_Potencia_Aparente_Trafo.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Potencia_Aparente_Trafo.TabIndex = 42
        Me.btn_DePara_Tipo_Potencia_Aparente_Trafo.Text = "44 - Tipo Potência Aparente Trafo"
        Me.btn_DePara_Tipo_Potencia_Aparente_Trafo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Potencia_Aparente_Trafo.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Classe
        '
        Me.btn_DePara_Tipo_Classe.Location = New System.Drawing.Point(236, 528)
        Me.btn_DePara_Tipo_Classe.Name = "btn_DePara_Tipo_Classe"
        Me.btn_DePara_Tipo_Classe.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Classe.TabIndex = 49
        Me.btn_DePara_Tipo_Classe.Text = "51 - Tipo Classe"
        Me.btn_DePara_Tipo_Classe.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Classe.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Tensao_Consumidor
        '
        Me.btn_DePara_Tipo_Tensao_Consumidor.Location = New System.Drawing.Point(236, 505)
        Me.btn_DePara_Tipo_Tensao_Consumidor.Name = "btn_DePara_Tipo_Tensao_Consumidor"
        Me.btn_DePara_Tipo_Tensao_Consumidor.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Tensao_Consumidor.TabIndex = 48
        Me.btn_DePara_Tipo_Tensao_Consumidor.Text = "50 - Tensão Nominal"
        Me.btn_DePara_Tipo_Tensao_Consumidor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Tensao_Consumidor.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Eq_Partida_Iluminacao
        '
        Me.btn_DePara_Tipo_Eq_Partida_Iluminacao.Location = New System.Drawing.Point(236, 459)
        Me.btn_DePara_Tipo_Eq_Partida_Iluminacao.Name = "btn_DePara_Tipo_Eq_Partida_Iluminacao"
        Me.btn_DePara_Tipo_Eq_Partida_Iluminacao.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Eq_Partida_Iluminacao.TabIndex = 46
        Me.btn_DePara_Tipo_Eq_Partida_Iluminacao.Text = "48 - Tipo Partida Iluminação"
        Me.btn_DePara_Tipo_Eq_Partida_Iluminacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Eq_Partida_Iluminacao.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Compensador_Reativo
        '
        Me.btn_DePara_Tipo_Compensador_Reativo.Location = New System.Drawing.Point(236, 114)
        Me.btn_DePara_Tipo_Compensador_Reativo.Name = "btn_DePara_Tipo_Compensador_Reativo"
        Me.btn_DePara_Tipo_Compensador_Reativo.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Compensador_Reativo.TabIndex = 31
        Me.btn_DePara_Tipo_Compensador_Reativo.Text = "33 - Tipo Compensador Reativo"
        Me.btn_DePara_Tipo_Compensador_Reativo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Controle_Iluminacao
        '
        Me.btn_DePara_Tipo_Controle_Iluminacao.Location = New System.Drawing.Point(236, 436)
        Me.btn_DePara_Tipo_Controle_Iluminacao.Name = "btn_DePara_Tipo_Controle_Iluminacao"
        Me.btn_DePara_Tipo_Controle_Iluminacao.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Controle_Iluminacao.TabIndex = 45
        Me.btn_DePara_Tipo_Controle_Iluminacao.Text = "47 - Tipo Controle Iluminação"
        Me.btn_DePara_Tipo_Controle_Iluminacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Controle_Iluminacao.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Corrente_Chave
        '
        Me.btn_DePara_Tipo_Corrente_Chave.Location = New System.Drawing.Point(236, 344)
        Me.btn_DePara_Tipo_Corrente_Chave.Name = "btn_DePara_Tipo_Corrente_Chave"
        Me.btn_DePara_Tipo_Corrente_Chave.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Corrente_Chave.TabIndex = 41
        Me.btn_DePara_Tipo_Corrente_Chave.Text = "43 - Tipo Corrente Chave"
        Me.btn_DePara_Tipo_Corrente_Chave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Corrente_Chave.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Braco_Luminaria
        '
        Me.btn_DePara_Tipo_Braco_Luminaria.Location = New System.Drawing.Point(236, 413)
        Me.btn_DePara_Tipo_Braco_Luminaria.Name = "btn_DePara_Tipo_Braco_Luminaria"
        Me.btn_DePara_Tipo_Braco_Luminaria.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Braco_Luminaria.TabIndex = 44
        Me.btn_DePara_Tipo_Braco_Luminaria.Text = "46 - Tipo Braço Luminária"
        Me.btn_DePara_Tipo_Braco_Luminaria.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Braco_Luminaria.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Trecho_Segmento
        '
        Me.btn_DePara_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(236, 45)
        Me.btn_DePara_Tipo_Trecho_Segmento.Name = "btn_DePara_Tipo_Trecho_Segmento"
        Me.btn_DePara_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Trecho_Segmento.TabIndex = 28
        Me.btn_DePara_Tipo_Trecho_Segmento.Text = "30 - Tipo Trecho Segmento"
        Me.btn_DePara_Tipo_Trecho_Segmento.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Trecho_Segmento.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Lampada
        '
        Me.btn_DePara_Tipo_Lampada.Location = New System.Drawing.Point(236, 390)
        Me.btn_DePara_Tipo_Lampada.Name = "btn_DePara_Tipo_Lampada"
        Me.btn_DePara_Tipo_Lampada.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Lampada.TabIndex = 43
        Me.btn_DePara_Tipo_Lampada.Text = "45 - Tipo Lâmpada"
        Me.btn_DePara_Tipo_Lampada.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Lampada.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Posto_Transformacao
        '
        Me.btn_DePara_Tipo_Posto_Transformacao.Location = New System.Drawing.Point(236, 321)
        Me.btn_DePara_Tipo_Posto_Transformacao.Name = "btn_DePara_Tipo_Posto_Transformacao"
        Me.btn_DePara_Tipo_Posto_Transformacao.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Posto_Transformacao.TabIndex = 40
        Me.btn_DePara_Tipo_Posto_Transformacao.Text = "42 - Tipo Posto Transformador"
        Me.btn_DePara_Tipo_Posto_Transformacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Posto_Transformacao.UseVisualStyleBackColor = True
        '
        'btn_DePara_Situacao_Eq_Compensador_Reativo
        '
        Me.btn_DePara_Situacao_Eq_Compensador_Reativo.Location = New System.Drawing.Point(236, 91)
        Me.btn_DePara_Situacao_Eq_Compensador_Reativo.Name = "btn_DePara_Situacao_Eq_Compensador_Reativo"
        Me.btn_DePara_Situacao_Eq_Compensador_Reativo.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Situacao_Eq_Compensador_Reativo.TabIndex = 30
        Me.btn_DePara_Situacao_Eq_Compensador_Reativo.Text = "32 - Situação Eq Compensador Reativo"
        Me.btn_DePara_Situacao_Eq_Compensador_Reativo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Situacao_Eq_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Unidade_Transformador
        '
        Me.btn_DePara_Tipo_Unidade_Transformador.Location = New System.Drawing.Point(236, 298)
        Me.btn_DePara_Tipo_Unidade_Transformador.Name = "btn_DePara_Tipo_Unidade_Transformador"
        Me.btn_DePara_Tipo_Unidade_Transformador.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Unidade_Transformador.TabIndex = 39
        Me.btn_DePara_Tipo_Unidade_Transformador.Text = "41 - Tipo Unidade Transformador"
        Me.btn_DePara_Tipo_Unidade_Transformador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Unidade_Transformador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Tensao_Secundaria
        '
        Me.btn_DePara_Tipo_Tensao_Secundaria.Location = New System.Drawing.Point(236, 275)
        Me.btn_DePara_Tipo_Tensao_Secundaria.Name = "btn_DePara_Tipo_Tensao_Secundaria"
        Me.btn_DePara_Tipo_Tensao_Secundaria.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Tensao_Secundaria.TabIndex = 38
        Me.btn_DePara_Tipo_Tensao_Secundaria.Text = "40 - Tipo Tensão Secundária"
        Me.btn_DePara_Tipo_Tensao_Secundaria.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Tensao_Secundaria.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Bypass
        '
        Me.btn_DePara_Tipo_Bypass.Location = New System.Drawing.Point(4, 482)
        Me.btn_DePara_Tipo_Bypass.Name = "btn_DePara_Tipo_Bypass"
        Me.btn_DePara_Tipo_Bypass.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Bypass.TabIndex = 20
        Me.btn_DePara_Tipo_Bypass.Text = "21 - Tipo By-Pass"
        Me.btn_DePara_Tipo_Bypass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Bypass.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Tensao_Primaria
        '
        Me.btn_DePara_Tipo_Tensao_Primaria.Location = New System.Drawing.Point(236, 252)
        Me.btn_DePara_Tipo_Tensao_Primaria.Name = "btn_DePara_Tipo_Tensao_Primaria"
        Me.btn_DePara_Tipo_Tensao_Primaria.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Tensao_Primaria.TabIndex = 37
        Me.btn_DePara_Tipo_Tensao_Primaria.Text = "39 - Tipo Tensão Primária"
        Me.btn_DePara_Tipo_Tensao_Primaria.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Tensao_Primaria.UseVisualStyleBackColor = True
        '
        'btn_DePara_Posicao_Eq_Compensador_Reativo
        '
        Me.btn_DePara_Posicao_Eq_Compensador_Reativo.Location = New System.Drawing.Point(236, 68)
        Me.btn_DePara_Posicao_Eq_Compensador_Reativo.Name = "btn_DePara_Posicao_Eq_Compensador_Reativo"
        Me.btn_DePara_Posicao_Eq_Compensador_Reativo.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Posicao_Eq_Compensador_Reativo.TabIndex = 29
        Me.btn_DePara_Posicao_Eq_Compensador_Reativo.Text = "31 - Posição Eq Compensador Reativo"
        Me.btn_DePara_Posicao_Eq_Compensador_Reativo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Posicao_Eq_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'btn_DePara_Posicao_Eq_Transformador
        '
        Me.btn_DePara_Posicao_Eq_Transformador.Location = New System.Drawing.Point(236, 229)
        Me.btn_DePara_Posicao_Eq_Transformador.Name = "btn_DePara_Posicao_Eq_Transformador"
        Me.btn_DePara_Posicao_Eq_Transformador.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Posicao_Eq_Transformador.TabIndex = 36
        Me.btn_DePara_Posicao_Eq_Transformador.Text = "38 - Posição Eq Transformador"
        Me.btn_DePara_Posicao_Eq_Transformador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Posicao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Natureza_Segmento
        '
        Me.btn_DePara_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(236, 22)
        Me.btn_DePara_Tipo_Natureza_Segmento.Name = "btn_DePara_Tipo_Natureza_Segmento"
        Me.btn_DePara_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Natureza_Segmento.TabIndex = 27
        Me.btn_DePara_Tipo_Natureza_Segmento.Text = "29 - Tipo Natureza Segmento"
        Me.btn_DePara_Tipo_Natureza_Segmento.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Natureza_Segmento.UseVisualStyleBackColor = True
        '
        'btn_DePara_Situacao_Eq_Transformador
        '
        Me.btn_DePara_Situacao_Eq_Transformador.Location = New System.Drawing.Point(236, 206)
        Me.btn_DePara_Situacao_Eq_Transformador.Name = "btn_DePara_Situacao_Eq_Transformador"
        Me.btn_DePara_Situacao_Eq_Transformador.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Situacao_Eq_Transformador.TabIndex = 35
        Me.btn_DePara_Situacao_Eq_Transformador.Text = "37 - Situação Eq Transformador"
        Me.btn_DePara_Situacao_Eq_Transformador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Situacao_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Estrutura_Tipo
        '
        Me.btn_DePara_Estrutura_Tipo.Location = New System.Drawing.Point(4, 183)
        Me.btn_DePara_Estrutura_Tipo.Name = "btn_DePara_Estrutura_Tipo"
        Me.btn_DePara_Estrutura_Tipo.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Estrutura_Tipo.TabIndex = 7
        Me.btn_DePara_Estrutura_Tipo.Text = "8 - Estrutura Tipo"
        Me.btn_DePara_Estrutura_Tipo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Estrutura_Tipo.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Ligacao_Interna_Transformador
        '
        Me.btn_DePara_Tipo_Ligacao_Interna_Transformador.Location = New System.Drawing.Point(236, 183)
        Me.btn_DePara_Tipo_Ligacao_Interna_Transformador.Name = "btn_DePara_Tipo_Ligacao_Interna_Transformador"
        Me.btn_DePara_Tipo_Ligacao_Interna_Transformador.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Ligacao_Interna_Transformador.TabIndex = 34
        Me.btn_DePara_Tipo_Ligacao_Interna_Transformador.Text = "36 - Tipo Ligação Interna Transformador"
        Me.btn_DePara_Tipo_Ligacao_Interna_Transformador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Ligacao_Interna_Transformador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Jumper_Segmento
        '
        Me.btn_DePara_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(4, 643)
        Me.btn_DePara_Tipo_Jumper_Segmento.Name = "btn_DePara_Tipo_Jumper_Segmento"
        Me.btn_DePara_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Jumper_Segmento.TabIndex = 26
        Me.btn_DePara_Tipo_Jumper_Segmento.Text = "28 - Tipo Jumper Segmento"
        Me.btn_DePara_Tipo_Jumper_Segmento.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Jumper_Segmento.UseVisualStyleBackColor = True
        '
        'btn_DePara_Potencia_Perdas_Trafo
        '
        Me.btn_DePara_Potencia_Perdas_Trafo.Location = New System.Drawing.Point(236, 137)
        Me.btn_DePara_Potencia_Perdas_Trafo.Name = "btn_DePara_Potencia_Perdas_Trafo"
        Me.btn_DePara_Potencia_Perdas_Trafo.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Potencia_Perdas_Trafo.TabIndex = 32
        Me.btn_DePara_Potencia_Perdas_Trafo.Text = "34 - Potência Perdas Trafo"
        Me.btn_DePara_Potencia_Perdas_Trafo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Potencia_Perdas_Trafo.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Ligacao_Transformador
        '
        Me.btn_DePara_Tipo_Ligacao_Transformador.Location = New System.Drawing.Point(236, 160)
        Me.btn_DePara_Tipo_Ligacao_Transformador.Name = "btn_DePara_Tipo_Ligacao_Transformador"
        Me.btn_DePara_Tipo_Ligacao_Transformador.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Ligacao_Transformador.TabIndex = 33
        Me.btn_DePara_Tipo_Ligacao_Transformador.Text = "35 - Tipo Ligação Transformador"
        Me.btn_DePara_Tipo_Ligacao_Transformador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Ligacao_Transformador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Controle
        '
        Me.btn_DePara_Tipo_Controle.Location = New System.Drawing.Point(4, 459)
        Me.btn_DePara_Tipo_Controle.Name = "btn_DePara_Tipo_Controle"
        Me.btn_DePara_Tipo_Controle.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Controle.TabIndex = 19
        Me.btn_DePara_Tipo_Controle.Text = "20 - Tipo Controle"
        Me.btn_DePara_Tipo_Controle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Controle.UseVisualStyleBackColor = True
        '
        'btn_DePara_Condutor_Geometria
        '
        Me.btn_DePara_Condutor_Geometria.Location = New System.Drawing.Point(4, 505)
        Me.btn_DePara_Condutor_Geometria.Name = "btn_DePara_Condutor_Geometria"
        Me.btn_DePara_Condutor_Geometria.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Condutor_Geometria.TabIndex = 21
        Me.btn_DePara_Condutor_Geometria.Text = "22 - Condutor Geometria"
        Me.btn_DePara_Condutor_Geometria.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Condutor_Geometria.UseVisualStyleBackColor = True
        '
        'btn_DePara_Condutor_Bitola_Fase
        '
        Me.btn_DePara_Condutor_Bitola_Fase.Location = New System.Drawing.Point(4, 597)
        Me.btn_DePara_Condutor_Bitola_Fase.Name = "btn_DePara_Condutor_Bitola_Fase"
        Me.btn_DePara_Condutor_Bitola_Fase.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Condutor_Bitola_Fase.TabIndex = 25
        Me.btn_DePara_Condutor_Bitola_Fase.Text = "26 - Condutor Bitola Fase"
        Me.btn_DePara_Condutor_Bitola_Fase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Condutor_Bitola_Fase.UseVisualStyleBackColor = True
        '
        'btn_DePara_Estrutura_Material
        '
        Me.btn_DePara_Estrutura_Material.Location = New System.Drawing.Point(4, 206)
        Me.btn_DePara_Estrutura_Material.Name = "btn_DePara_Estrutura_Material"
        Me.btn_DePara_Estrutura_Material.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Estrutura_Material.TabIndex = 8
        Me.btn_DePara_Estrutura_Material.Text = "9 - Estrutura Material"
        Me.btn_DePara_Estrutura_Material.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Estrutura_Material.UseVisualStyleBackColor = True
        '
        'btn_DePara_Condutor_Formacao
        '
        Me.btn_DePara_Condutor_Formacao.Location = New System.Drawing.Point(4, 528)
        Me.btn_DePara_Condutor_Formacao.Name = "btn_DePara_Condutor_Formacao"
        Me.btn_DePara_Condutor_Formacao.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Condutor_Formacao.TabIndex = 22
        Me.btn_DePara_Condutor_Formacao.Text = "23 - Condutor Formação"
        Me.btn_DePara_Condutor_Formacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Condutor_Formacao.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Posicao_Estado_Operacao
        '
        Me.btn_DePara_Tipo_Posicao_Estado_Operacao.Location = New System.Drawing.Point(4, 436)
        Me.btn_DePara_Tipo_Posicao_Estado_Operacao.Name = "btn_DePara_Tipo_Posicao_Estado_Operacao"
        Me.btn_DePara_Tipo_Posicao_Estado_Operacao.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Posicao_Estado_Operacao.TabIndex = 18
        Me.btn_DePara_Tipo_Posicao_Estado_Operacao.Text = "19 - Tipo Posição Estado Operação"
        Me.btn_DePara_Tipo_Posicao_Estado_Operacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Posicao_Estado_Operacao.UseVisualStyleBackColor = True
        '
        'btn_DePara_Condutor_Material
        '
        Me.btn_DePara_Condutor_Material.Location = New System.Drawing.Point(4, 574)
        Me.btn_DePara_Condutor_Material.Name = "btn_DePara_Condutor_Material"
        Me.btn_DePara_Condutor_Material.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Condutor_Material.TabIndex = 24
        Me.btn_DePara_Condutor_Material.Text = "25 - Condutor Material"
        Me.btn_DePara_Condutor_Material.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Condutor_Material.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Subestacao
        '
        Me.btn_DePara_Tipo_Subestacao.Location = New System.Drawing.Point(4, 160)
        Me.btn_DePara_Tipo_Subestacao.Name = "btn_DePara_Tipo_Subestacao"
        Me.btn_DePara_Tipo_Subestacao.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Subestacao.TabIndex = 6
        Me.btn_DePara_Tipo_Subestacao.Text = "7 - Tipo Subestação"
        Me.btn_DePara_Tipo_Subestacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Subestacao.UseVisualStyleBackColor = True
        '
        'btn_DePara_Condutor_Isolacao
        '
        Me.btn_DePara_Condutor_Isolacao.Location = New System.Drawing.Point(4, 551)
        Me.btn_DePara_Condutor_Isolacao.Name = "btn_DePara_Condutor_Isolacao"
        Me.btn_DePara_Condutor_Isolacao.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Condutor_Isolacao.TabIndex = 23
        Me.btn_DePara_Condutor_Isolacao.Text = "24 - Condudor Isolação"
        Me.btn_DePara_Condutor_Isolacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Condutor_Isolacao.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Posicao_Normal_Operacao
        '
        Me.btn_DePara_Tipo_Posicao_Normal_Operacao.Location = New System.Drawing.Point(4, 413)
        Me.btn_DePara_Tipo_Posicao_Normal_Operacao.Name = "btn_DePara_Tipo_Posicao_Normal_Operacao"
        Me.btn_DePara_Tipo_Posicao_Normal_Operacao.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Posicao_Normal_Operacao.TabIndex = 17
        Me.btn_DePara_Tipo_Posicao_Normal_Operacao.Text = "18 - Tipo Posição Normal Operação"
        Me.btn_DePara_Tipo_Posicao_Normal_Operacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Posicao_Normal_Operacao.UseVisualStyleBackColor = True
        '
        'btn_DePara_Estrutura_Altura
        '
        Me.btn_DePara_Estrutura_Altura.Location = New System.Drawing.Point(4, 229)
        Me.btn_DePara_Estrutura_Altura.Name = "btn_DePara_Estrutura_Altura"
        Me.btn_DePara_Estrutura_Altura.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Estrutura_Altura.TabIndex = 9
        Me.btn_DePara_Estrutura_Altura.Text = "10 - Estrutura Altura"
        Me.btn_DePara_Estrutura_Altura.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Estrutura_Altura.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Seccionador
        '
        Me.btn_DePara_Tipo_Seccionador.Location = New System.Drawing.Point(4, 390)
        Me.btn_DePara_Tipo_Seccionador.Name = "btn_DePara_Tipo_Seccionador"
        Me.btn_DePara_Tipo_Seccionador.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Seccionador.TabIndex = 16
        Me.btn_DePara_Tipo_Seccionador.Text = "17 - Tipo Seccionador"
        Me.btn_DePara_Tipo_Seccionador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Seccionador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Estrutura_Esforco
        '
        Me.btn_DePara_Estrutura_Esforco.Location = New System.Drawing.Point(4, 252)
        Me.btn_DePara_Estrutura_Esforco.Name = "btn_DePara_Estrutura_Esforco"
        Me.btn_DePara_Estrutura_Esforco.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Estrutura_Esforco.TabIndex = 10
        Me.btn_DePara_Estrutura_Esforco.Text = "11 - Estrutura Esforço"
        Me.btn_DePara_Estrutura_Esforco.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Estrutura_Esforco.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Eq_Seccionador
        '
        Me.btn_DePara_Tipo_Eq_Seccionador.Location = New System.Drawing.Point(4, 367)
        Me.btn_DePara_Tipo_Eq_Seccionador.Name = "btn_DePara_Tipo_Eq_Seccionador"
        Me.btn_DePara_Tipo_Eq_Seccionador.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Eq_Seccionador.TabIndex = 15
        Me.btn_DePara_Tipo_Eq_Seccionador.Text = "16 - Tipo Eq Seccionador"
        Me.btn_DePara_Tipo_Eq_Seccionador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Eq_Seccionador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Fase_Conexao
        '
        Me.btn_DePara_Tipo_Fase_Conexao.Location = New System.Drawing.Point(4, 137)
        Me.btn_DePara_Tipo_Fase_Conexao.Name = "btn_DePara_Tipo_Fase_Conexao"
        Me.btn_DePara_Tipo_Fase_Conexao.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Fase_Conexao.TabIndex = 5
        Me.btn_DePara_Tipo_Fase_Conexao.Text = "6 - Tipo Fase Conexão"
        Me.btn_DePara_Tipo_Fase_Conexao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Local_Eq_Seccionador
        '
        Me.btn_DePara_Tipo_Local_Eq_Seccionador.Location = New System.Drawing.Point(4, 344)
        Me.btn_DePara_Tipo_Local_Eq_Seccionador.Name = "btn_DePara_Tipo_Local_Eq_Seccionador"
        Me.btn_DePara_Tipo_Local_Eq_Seccionador.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Local_Eq_Seccionador.TabIndex = 14
        Me.btn_DePara_Tipo_Local_Eq_Seccionador.Text = "15 - Tipo Local Eq Seccionador"
        Me.btn_DePara_Tipo_Local_Eq_Seccionador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Local_Eq_Seccionador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Ponto_Notavel
        '
        Me.btn_DePara_Tipo_Ponto_Notavel.Location = New System.Drawing.Point(4, 275)
        Me.btn_DePara_Tipo_Ponto_Notavel.Name = "btn_DePara_Tipo_Ponto_Notavel"
        Me.btn_DePara_Tipo_Ponto_Notavel.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Ponto_Notavel.TabIndex = 11
        Me.btn_DePara_Tipo_Ponto_Notavel.Text = "12 - Tipo Ponto Notável"
        Me.btn_DePara_Tipo_Ponto_Notavel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Ponto_Notavel.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Meio_Isolante
        '
        Me.btn_DePara_Tipo_Meio_Isolante.Location = New System.Drawing.Point(4, 321)
        Me.btn_DePara_Tipo_Meio_Isolante.Name = "btn_DePara_Tipo_Meio_Isolante"
        Me.btn_DePara_Tipo_Meio_Isolante.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Meio_Isolante.TabIndex = 13
        Me.btn_DePara_Tipo_Meio_Isolante.Text = "14 - Tipo Meio Isolante"
        Me.btn_DePara_Tipo_Meio_Isolante.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Capacidade_Elo_Fusivel
        '
        Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(4, 298)
        Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel.Name = "btn_DePara_Tipo_Capacidade_Elo_Fusivel"
        Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel.TabIndex = 12
        Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel.Text = "13 - Tipo Capacidade Elo Fusível"
        Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        '
        'btn_DePara_Proprietario
        '
        Me.btn_DePara_Proprietario.Location = New System.Drawing.Point(4, 45)
        Me.btn_DePara_Proprietario.Name = "btn_DePara_Proprietario"
        Me.btn_DePara_Proprietario.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Proprietario.TabIndex = 1
        Me.btn_DePara_Proprietario.Text = "2 - Proprietários"
        Me.btn_DePara_Proprietario.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Proprietario.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Corrente
        '
        Me.btn_DePara_Tipo_Corrente.Location = New System.Drawing.Point(4, 114)
        Me.btn_DePara_Tipo_Corrente.Name = "btn_DePara_Tipo_Corrente"
        Me.btn_DePara_Tipo_Corrente.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Corrente.TabIndex = 4
        Me.btn_DePara_Tipo_Corrente.Text = "5 - Tipo Corrente"
        Me.btn_DePara_Tipo_Corrente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Corrente.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Unidade
        '
        Me.btn_DePara_Tipo_Unidade.Location = New System.Drawing.Point(4, 68)
        Me.btn_DePara_Tipo_Unidade.Name = "btn_DePara_Tipo_Unidade"
        Me.btn_DePara_Tipo_Unidade.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Unidade.TabIndex = 2
        Me.btn_DePara_Tipo_Unidade.Text = "3 - Tipo Unidade"
        Me.btn_DePara_Tipo_Unidade.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Unidade.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Classe_Tensao
        '
        Me.btn_DePara_Tipo_Classe_Tensao.Location = New System.Drawing.Point(4, 91)
        Me.btn_DePara_Tipo_Classe_Tensao.Name = "btn_DePara_Tipo_Classe_Tensao"
        Me.btn_DePara_Tipo_Classe_Tensao.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Tipo_Classe_Tensao.TabIndex = 3
        Me.btn_DePara_Tipo_Classe_Tensao.Text = "4 - Tipo Classe Tensão"
        Me.btn_DePara_Tipo_Classe_Tensao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'btn_DePara_Logradouros
        '
        Me.btn_DePara_Logradouros.Location = New System.Drawing.Point(4, 22)
        Me.btn_DePara_Logradouros.Name = "btn_DePara_Logradouros"
        Me.btn_DePara_Logradouros.Size = New System.Drawing.Size(226, 23)
        Me.btn_DePara_Logradouros.TabIndex = 0
        Me.btn_DePara_Logradouros.Text = "1 - Logradouros"
        Me.btn_DePara_Logradouros.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Logradouros.UseVisualStyleBackColor = True
        '
        'stsBarraSituacao
        '
        Me.stsBarraSituacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.pgb, Me.tsslblPerc, Me.tsslblInfo, Me.pgb_Update, Me.tsslblPerc_Update, Me.tsslblInfo_Update})
        Me.stsBarraSituacao.Location = New System.Drawing.Point(0, 707)
        Me.stsBarraSituacao.Name = "stsBarraSituacao"
        Me.stsBarraSituacao.Size = New System.Drawing.Size(978, 25)
        Me.stsBarraSituacao.SizingGrip = False
        Me.stsBarraSituacao.TabIndex = 3
        Me.stsBarraSituacao.Text = "StatusStrip1"
        '
        'pgb
        '
        Me.pgb.Name = "pgb"
        Me.pgb.Size = New System.Drawing.Size(100, 19)
        '
        'tsslblPerc
        '
        Me.tsslblPerc.AutoSize = False
        Me.tsslblPerc.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.tsslblPerc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsslblPerc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsslblPerc.Margin = New System.Windows.Forms.Padding(2, 3, 0, 2)
        Me.tsslblPerc.Name = "tsslblPerc"
        Me.tsslblPerc.Size = New System.Drawing.Size(50, 20)
        Me.tsslblPerc.Text = "100%"
        '
        'tsslblInfo
        '
        Me.tsslblInfo.AutoSize = False
        Me.tsslblInfo.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.tsslblInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tsslblInfo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsslblInfo.Margin = New System.Windows.Forms.Padding(10, 3, 0, 2)
        Me.tsslblInfo.Name = "tsslblInfo"
        Me.tsslblInfo.Size = New System.Drawing.Size(300, 20)
        Me.tsslblInfo.Text = "Processando"
        Me.tsslblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pgb_Update
        '
        Me.pgb_Update.Name = "pgb_Update"
        Me.pgb_Update.Size = New System.Drawing.Size(100, 19)
        '
        'tsslblPerc_Update
        '
        Me.tsslblPerc_Update.AutoSize = False
        Me.tsslblPerc_Update.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.tsslblPerc_Update.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsslblPerc_Update.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsslblPerc_Update.Margin = New System.Windows.Forms.Padding(2, 3, 0, 2)
        Me.tsslblPerc_Update.Name = "tsslblPerc_Update"
        Me.tsslblPerc_Update.Size = New System.Drawing.Size(50, 20)
        Me.tsslblPerc_Update.Text = "100%"
        '
        'tsslblInfo_Update
        '
        Me.tsslblInfo_Update.AutoSize = False
        Me.tsslblInfo_Update.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.tsslblInfo_Update.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tsslblInfo_Update.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsslblInfo_Update.Margin = New System.Windows.Forms.Padding(10, 3, 0, 2)
        Me.tsslblInfo_Update.Name = "tsslblInfo_Update"
        Me.tsslblInfo_Update.Size = New System.Drawing.Size(300, 20)
        Me.tsslblInfo_Update.Text = "Processando"
        Me.tsslblInfo_Update.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Inicia_Importacao_Na_Sequencia
        '
        Me.btn_Inicia_Importacao_Na_Sequencia.Location = New System.Drawing.Point(3, 615)
        Me.btn_Inicia_Importacao_Na_Sequencia.Name = "btn_Inicia_Importacao_Na_Sequencia"
        Me.btn_Inicia_Importacao_Na_Sequencia.Size = New System.Drawing.Size(166, 31)
        Me.btn_Inicia_Importacao_Na_Sequencia.TabIndex = 21
        Me.btn_Inicia_Importacao_Na_Sequencia.Text = "Converte"
        Me.btn_Inicia_Importacao_Na_Sequencia.UseVisualStyleBackColor = True
        '
        'txt_Erro_Importacao
        '
        Me.txt_Erro_Importacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_Erro_Importacao.Location = New System.Drawing.Point(3, 18)
        Me.txt_Erro_Importacao.Multiline = True
        Me.txt_Erro_Importacao.Name = "txt_Erro_Importacao"
        Me.txt_Erro_Importacao.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Erro_Importacao.Size = New System.Drawing.Size(774, 654)
        Me.txt_Erro_Importacao.TabIndex = 2
        '
        'gbx_Check_Importacao
        '
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Reles)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Estais)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Uso_Mutuo)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Pn_Estruturas)
        Me.gbx_Check_Importacao.Controls.Add(Me.Chk_Secreto)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Poligonal)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Marca_Desmarca_Todos)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Transformador_Medida)
        Me.gbx_Check_Importacao.Controls.Add(Me.btn_Inicia_Importacao_Na_Sequencia)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Ramal_Ligacao)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Un_Consumidor)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Eq_Medidor)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Ponto_Iluminacao)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Segmento_Baixa_Tensao)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Compensador_Reativo_Eq_Un)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Transformador_Eq_Un)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Regulador_Eq_Un)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Seccionador_Eq_Un)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Segmento_Media_Tensao)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Segmento_Condutor)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Alimentador)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Barramento)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Subestacao)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Ponto_Notavel)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Caracteristicas_Poste)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Conjunto_Eletrico)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Interrupcao_Assimetrica)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Fabricante)
        Me.gbx_Check_Importacao.Controls.Add(Me.chk_Importa_Cep_Logradouros)
        Me.gbx_Check_Importacao.Dock = System.Windows.Forms.DockStyle.Left
        Me.gbx_Check_Importacao.Location = New System.Drawing.Point(3, 3)
        Me.gbx_Check_Importacao.Name = "gbx_Check_Importacao"
        Me.gbx_Check_Importacao.Size = New System.Drawing.Size(184, 675)
        Me.gbx_Check_Importacao.TabIndex = 1
        Me.gbx_Check_Importacao.TabStop = False
        Me.gbx_Check_Importacao.Text = "Sequência Importação"
        '
        'chk_Importa_Estais
        '
        Me.chk_Importa_Estais.AutoSize = True
        Me.chk_Importa_Estais.Checked = True
        Me.chk_Importa_Estais.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Estais.Location = New System.Drawing.Point(7, 448)
        Me.chk_Importa_Estais.Name = "chk_Importa_Estais"
        Me.chk_Importa_Estais.Size = New System.Drawing.Size(55, 17)
        Me.chk_Importa_Estais.TabIndex = 27
        Me.chk_Importa_Estais.Text = "Estais"
        Me.chk_Importa_Estais.UseVisualStyleBackColor = True
        '
        'chk_Importa_Uso_Mutuo
        '
        Me.chk_Importa_Uso_Mutuo.AutoSize = True
        Me.chk_Importa_Uso_Mutuo.Checked = True
        Me.chk_Importa_Uso_Mutuo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Uso_Mutuo.Location = New System.Drawing.Point(7, 430)
        Me.chk_Importa_Uso_Mutuo.Name = "chk_Importa_Uso_Mutuo"
        Me.chk_Importa_Uso_Mutuo.Size = New System.Drawing.Size(84, 17)
        Me.chk_Importa_Uso_Mutuo.TabIndex = 26
        Me.chk_Importa_Uso_Mutuo.Text = "Uso Mutuo"
        Me.chk_Importa_Uso_Mutuo.UseVisualStyleBackColor = True
        '
        'chk_Importa_Pn_Estruturas
        '
        Me.chk_Importa_Pn_Estruturas.AutoSize = True
        Me.chk_Importa_Pn_Estruturas.Checked = True
        Me.chk_Importa_Pn_Estruturas.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Pn_Estruturas.Location = New System.Drawing.Point(7, 412)
        Me.chk_Importa_Pn_Estruturas.Name = "chk_Importa_Pn_Estruturas"
        Me.chk_Importa_Pn_Estruturas.Size = New System.Drawing.Size(94, 17)
        Me.chk_Importa_Pn_Estruturas.TabIndex = 25
        Me.chk_Importa_Pn_Estruturas.Text = "Pn Estruturas"
        Me.chk_Importa_Pn_Estruturas.UseVisualStyleBackColor = True
        '
        'Chk_Secreto
        '
        Me.Chk_Secreto.AutoSize = True
        Me.Chk_Secreto.Location = New System.Drawing.Point(7, 652)
        Me.Chk_Secreto.Name = "Chk_Secreto"
        Me.Chk_Secreto.Size = New System.Drawing.Size(113, 17)
        Me.Chk_Secreto.TabIndex = 24
        Me.Chk_Secreto.Text = "Não Marque isso"
        Me.Chk_Secreto.UseVisualStyleBackColor = True
        '
        'chk_Importa_Poligonal
        '
        Me.chk_Importa_Poligonal.AutoSize = True
        Me.chk_Importa_Poligonal.Checked = True
        Me.chk_Importa_Poligonal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Poligonal.Location = New System.Drawing.Point(7, 395)
        Me.chk_Importa_Poligonal.Name = "chk_Importa_Poligonal"
        Me.chk_Importa_Poligonal.Size = New System.Drawing.Size(75, 17)
        Me.chk_Importa_Poligonal.TabIndex = 23
        Me.chk_Importa_Poligonal.Text = "Poligonal"
        Me.chk_Importa_Poligonal.UseVisualStyleBackColor = True
        '
        'chk_Marca_Desmarca_Todos
        '
        Me.chk_Marca_Desmarca_Todos.AutoSize = True
        Me.chk_Marca_Desmarca_Todos.Checked = True
        Me.chk_Marca_Desmarca_Todos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Marca_Desmarca_Todos.Location = New System.Drawing.Point(7, 21)
        Me.chk_Marca_Desmarca_Todos.Name = "chk_Marca_Desmarca_Todos"
        Me.chk_Marca_Desmarca_Todos.Size = New System.Drawing.Size(148, 17)
        Me.chk_Marca_Desmarca_Todos.TabIndex = 22
        Me.chk_Marca_Desmarca_Todos.Text = "Marcar/Desmarca Todos"
        Me.chk_Marca_Desmarca_Todos.UseVisualStyleBackColor = True
        '
        'chk_Importa_Transformador_Medida
        '
        Me.chk_Importa_Transformador_Medida.AutoSize = True
        Me.chk_Importa_Transformador_Medida.Checked = True
        Me.chk_Importa_Transformador_Medida.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Transformador_Medida.Location = New System.Drawing.Point(7, 378)
        Me.chk_Importa_Transformador_Medida.Name = "chk_Importa_Transformador_Medida"
        Me.chk_Importa_Transformador_Medida.Size = New System.Drawing.Size(52, 17)
        Me.chk_Importa_Transformador_Medida.TabIndex = 20
        Me.chk_Importa_Transformador_Medida.Text = "Tc/Tp"
        Me.chk_Importa_Transformador_Medida.UseVisualStyleBackColor = True
        '
        'chk_Importa_Ramal_Ligacao
        '
        Me.chk_Importa_Ramal_Ligacao.AutoSize = True
        Me.chk_Importa_Ramal_Ligacao.Checked = True
        Me.chk_Importa_Ramal_Ligacao.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Ramal_Ligacao.Location = New System.Drawing.Point(7, 361)
        Me.chk_Importa_Ramal_Ligacao.Name = "chk_Importa_Ramal_Ligacao"
        Me.chk_Importa_Ramal_Ligacao.Size = New System.Drawing.Size(115, 17)
        Me.chk_Importa_Ramal_Ligacao.TabIndex = 19
        Me.chk_Importa_Ramal_Ligacao.Text = "Ramal de Ligação"
        Me.chk_Importa_Ramal_Ligacao.UseVisualStyleBackColor = True
        '
        'chk_Importa_Un_Consumidor
        '
        Me.chk_Importa_Un_Consumidor.AutoSize = True
        Me.chk_Importa_Un_Consumidor.Checked = True
        Me.chk_Importa_Un_Consumidor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Un_Consumidor.Location = New System.Drawing.Point(7, 344)
        Me.chk_Importa_Un_Consumidor.Name = "chk_Importa_Un_Consumidor"
        Me.chk_Importa_Un_Consumidor.Size = New System.Drawing.Size(89, 17)
        Me.chk_Importa_Un_Consumidor.TabIndex = 18
        Me.chk_Importa_Un_Consumidor.Text = "Consumidor"
        Me.chk_Importa_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'chk_Importa_Eq_Medidor
        '
        Me.chk_Importa_Eq_Medidor.AutoSize = True
        Me.chk_Importa_Eq_Medidor.Checked = True
        Me.chk_Importa_Eq_Medidor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Eq_Medidor.Location = New System.Drawing.Point(7, 327)
        Me.chk_Importa_Eq_Medidor.Name = "chk_Importa_Eq_Medidor"
        Me.chk_Importa_Eq_Medidor.Size = New System.Drawing.Size(70, 17)
        Me.chk_Importa_Eq_Medidor.TabIndex = 17
        Me.chk_Importa_Eq_Medidor.Text = "Medidor"
        Me.chk_Importa_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'chk_Importa_Ponto_Iluminacao
        '
        Me.chk_Importa_Ponto_Iluminacao.AutoSize = True
        Me.chk_Importa_Ponto_Iluminacao.Checked = True
        Me.chk_Importa_Ponto_Iluminacao.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Ponto_Iluminacao.Location = New System.Drawing.Point(7, 310)
        Me.chk_Importa_Ponto_Iluminacao.Name = "chk_Importa_Ponto_Iluminacao"
        Me.chk_Importa_Ponto_Iluminacao.Size = New System.Drawing.Size(172, 17)
        Me.chk_Importa_Ponto_Iluminacao.TabIndex = 16
        Me.chk_Importa_Ponto_Iluminacao.Text = "Ponto de Iluminação Pública"
        Me.chk_Importa_Ponto_Iluminacao.UseVisualStyleBackColor = True
        '
        'chk_Importa_Segmento_Baixa_Tensao
        '
        Me.chk_Importa_Segmento_Baixa_Tensao.AutoSize = True
        Me.chk_Importa_Segmento_Baixa_Tensao.Checked = True
        Me.chk_Importa_Segmento_Baixa_Tensao.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Segmento_Baixa_Tensao.Location = New System.Drawing.Point(7, 293)
        Me.chk_Importa_Segmento_Baixa_Tensao.Name = "chk_Importa_Segmento_Baixa_Tensao"
        Me.chk_Importa_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(146, 17)
        Me.chk_Importa_Segmento_Baixa_Tensao.TabIndex = 15
        Me.chk_Importa_Segmento_Baixa_Tensao.Text = "Segmento Baixa Tensão"
        Me.chk_Importa_Segmento_Baixa_Tensao.UseVisualStyleBackColor = True
        '
        'chk_Importa_Compensador_Reativo_Eq_Un
        '
        Me.chk_Importa_Compensador_Reativo_Eq_Un.AutoSize = True
        Me.chk_Importa_Compensador_Reativo_Eq_Un.Checked = True
        Me.chk_Importa_Compensador_Reativo_Eq_Un.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Compensador_Reativo_Eq_Un.Location = New System.Drawing.Point(7, 259)
        Me.chk_Importa_Compensador_Reativo_Eq_Un.Name = "chk_Importa_Compensador_Reativo_Eq_Un"
        Me.chk_Importa_Compensador_Reativo_Eq_Un.Size = New System.Drawing.Size(180, 17)
        Me.chk_Importa_Compensador_Reativo_Eq_Un.TabIndex = 13
        Me.chk_Importa_Compensador_Reativo_Eq_Un.Text = "Compensador Reativo (Eq/Un)"
        Me.chk_Importa_Compensador_Reativo_Eq_Un.UseVisualStyleBackColor = True
        '
        'chk_Importa_Transformador_Eq_Un
        '
        Me.chk_Importa_Transformador_Eq_Un.AutoSize = True
        Me.chk_Importa_Transformador_Eq_Un.Checked = True
        Me.chk_Importa_Transformador_Eq_Un.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Transformador_Eq_Un.Location = New System.Drawing.Point(7, 276)
        Me.chk_Importa_Transformador_Eq_Un.Name = "chk_Importa_Transformador_Eq_Un"
        Me.chk_Importa_Transformador_Eq_Un.Size = New System.Drawing.Size(142, 17)
        Me.chk_Importa_Transformador_Eq_Un.TabIndex = 14
        Me.chk_Importa_Transformador_Eq_Un.Text = "Transformador (Eq/Un)"
        Me.chk_Importa_Transformador_Eq_Un.UseVisualStyleBackColor = True
        '
        'chk_Importa_Regulador_Eq_Un
        '
        Me.chk_Importa_Regulador_Eq_Un.AutoSize = True
        Me.chk_Importa_Regulador_Eq_Un.Checked = True
        Me.chk_Importa_Regulador_Eq_Un.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Regulador_Eq_Un.Location = New System.Drawing.Point(7, 242)
        Me.chk_Importa_Regulador_Eq_Un.Name = "chk_Importa_Regulador_Eq_Un"
        Me.chk_Importa_Regulador_Eq_Un.Size = New System.Drawing.Size(121, 17)
        Me.chk_Importa_Regulador_Eq_Un.TabIndex = 12
        Me.chk_Importa_Regulador_Eq_Un.Text = "Regulador (Eq/Un)"
        Me.chk_Importa_Regulador_Eq_Un.UseVisualStyleBackColor = True
        '
        'chk_Importa_Seccionador_Eq_Un
        '
        Me.chk_Importa_Seccionador_Eq_Un.AutoSize = True
        Me.chk_Importa_Seccionador_Eq_Un.Checked = True
        Me.chk_Importa_Seccionador_Eq_Un.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Seccionador_Eq_Un.Location = New System.Drawing.Point(7, 225)
        Me.chk_Importa_Seccionador_Eq_Un.Name = "chk_Importa_Seccionador_Eq_Un"
        Me.chk_Importa_Seccionador_Eq_Un.Size = New System.Drawing.Size(130, 17)
        Me.chk_Importa_Seccionador_Eq_Un.TabIndex = 11
        Me.chk_Importa_Seccionador_Eq_Un.Text = "Seccionador (Eq/Un)"
        Me.chk_Importa_Seccionador_Eq_Un.UseVisualStyleBackColor = True
        '
        'chk_Importa_Segmento_Media_Tensao
        '
        Me.chk_Importa_Segmento_Media_Tensao.AutoSize = True
        Me.chk_Importa_Segmento_Media_Tensao.Checked = True
        Me.chk_Importa_Segmento_Media_Tensao.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Segmento_Media_Tensao.Location = New System.Drawing.Point(7, 208)
        Me.chk_Importa_Segmento_Media_Tensao.Name = "chk_Importa_Segmento_Media_Tensao"
        Me.chk_Importa_Segmento_Media_Tensao.Size = New System.Drawing.Size(152, 17)
        Me.chk_Importa_Segmento_Media_Tensao.TabIndex = 10
        Me.chk_Importa_Segmento_Media_Tensao.Text = "Segmento Média Tensão"
        Me.chk_Importa_Segmento_Media_Tensao.UseVisualStyleBackColor = True
        '
        'chk_Importa_Segmento_Condutor
        '
        Me.chk_Importa_Segmento_Condutor.AutoSize = True
        Me.chk_Importa_Segmento_Condutor.Checked = True
        Me.chk_Importa_Segmento_Condutor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Segmento_Condutor.Location = New System.Drawing.Point(7, 191)
        Me.chk_Importa_Segmento_Condutor.Name = "chk_Importa_Segmento_Condutor"
        Me.chk_Importa_Segmento_Condutor.Size = New System.Drawing.Size(131, 17)
        Me.chk_Importa_Segmento_Condutor.TabIndex = 9
        Me.chk_Importa_Segmento_Condutor.Text = "Segmento Condutor"
        Me.chk_Importa_Segmento_Condutor.UseVisualStyleBackColor = True
        '
        'chk_Importa_Alimentador
        '
        Me.chk_Importa_Alimentador.AutoSize = True
        Me.chk_Importa_Alimentador.Checked = True
        Me.chk_Importa_Alimentador.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Alimentador.Location = New System.Drawing.Point(7, 174)
        Me.chk_Importa_Alimentador.Name = "chk_Importa_Alimentador"
        Me.chk_Importa_Alimentador.Size = New System.Drawing.Size(86, 17)
        Me.chk_Importa_Alimentador.TabIndex = 8
        Me.chk_Importa_Alimentador.Text = "Almentador"
        Me.chk_Importa_Alimentador.UseVisualStyleBackColor = True
        '
        'chk_Importa_Barramento
        '
        Me.chk_Importa_Barramento.AutoSize = True
        Me.chk_Importa_Barramento.Checked = True
        Me.chk_Importa_Barramento.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Barramento.Location = New System.Drawing.Point(7, 157)
        Me.chk_Importa_Barramento.Name = "chk_Importa_Barramento"
        Me.chk_Importa_Barramento.Size = New System.Drawing.Size(85, 17)
        Me.chk_Importa_Barramento.TabIndex = 7
        Me.chk_Importa_Barramento.Text = "Barramento"
        Me.chk_Importa_Barramento.UseVisualStyleBackColor = True
        '
        'chk_Importa_Subestacao
        '
        Me.chk_Importa_Subestacao.AutoSize = True
        Me.chk_Importa_Subestacao.Checked = True
        Me.chk_Importa_Subestacao.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Subestacao.Location = New System.Drawing.Point(7, 140)
        Me.chk_Importa_Subestacao.Name = "chk_Importa_Subestacao"
        Me.chk_Importa_Subestacao.Size = New System.Drawing.Size(85, 17)
        Me.chk_Importa_Subestacao.TabIndex = 6
        Me.chk_Importa_Subestacao.Text = "Subestação"
        Me.chk_Importa_Subestacao.UseVisualStyleBackColor = True
        '
        'chk_Importa_Ponto_Notavel
        '
        Me.chk_Importa_Ponto_Notavel.AutoSize = True
        Me.chk_Importa_Ponto_Notavel.Checked = True
        Me.chk_Importa_Ponto_Notavel.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Ponto_Notavel.Location = New System.Drawing.Point(7, 123)
        Me.chk_Importa_Ponto_Notavel.Name = "chk_Importa_Ponto_Notavel"
        Me.chk_Importa_Ponto_Notavel.Size = New System.Drawing.Size(99, 17)
        Me.chk_Importa_Ponto_Notavel.TabIndex = 5
        Me.chk_Importa_Ponto_Notavel.Text = "Ponto Notável"
        Me.chk_Importa_Ponto_Notavel.UseVisualStyleBackColor = True
        '
        'chk_Importa_Caracteristicas_Poste
        '
        Me.chk_Importa_Caracteristicas_Poste.AutoSize = True
        Me.chk_Importa_Caracteristicas_Poste.Checked = True
        Me.chk_Importa_Caracteristicas_Poste.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Caracteristicas_Poste.Location = New System.Drawing.Point(7, 106)
        Me.chk_Importa_Caracteristicas_Poste.Name = "chk_Importa_Caracteristicas_Poste"
        Me.chk_Importa_Caracteristicas_Poste.Size = New System.Drawing.Size(175, 17)
        Me.chk_Importa_Caracteristicas_Poste.TabIndex = 4
        Me.chk_Importa_Caracteristicas_Poste.Text = "Características Ponto Notável"
        Me.chk_Importa_Caracteristicas_Poste.UseVisualStyleBackColor = True
        '
        'chk_Importa_Conjunto_Eletrico
        '
        Me.chk_Importa_Conjunto_Eletrico.AutoSize = True
        Me.chk_Importa_Conjunto_Eletrico.Checked = True
        Me.chk_Importa_Conjunto_Eletrico.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Conjunto_Eletrico.Location = New System.Drawing.Point(7, 89)
        Me.chk_Importa_Conjunto_Eletrico.Name = "chk_Importa_Conjunto_Eletrico"
        Me.chk_Importa_Conjunto_Eletrico.Size = New System.Drawing.Size(116, 17)
        Me.chk_Importa_Conjunto_Eletrico.TabIndex = 3
        Me.chk_Importa_Conjunto_Eletrico.Text = "Conjunto Elétrico"
        Me.chk_Importa_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'chk_Importa_Interrupcao_Assimetrica
        '
        Me.chk_Importa_Interrupcao_Assimetrica.AutoSize = True
        Me.chk_Importa_Interrupcao_Assimetrica.Checked = True
        Me.chk_Importa_Interrupcao_Assimetrica.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Interrupcao_Assimetrica.Location = New System.Drawing.Point(7, 72)
        Me.chk_Importa_Interrupcao_Assimetrica.Name = "chk_Importa_Interrupcao_Assimetrica"
        Me.chk_Importa_Interrupcao_Assimetrica.Size = New System.Drawing.Size(146, 17)
        Me.chk_Importa_Interrupcao_Assimetrica.TabIndex = 2
        Me.chk_Importa_Interrupcao_Assimetrica.Text = "Interrupção Assimétrica"
        Me.chk_Importa_Interrupcao_Assimetrica.UseVisualStyleBackColor = True
        '
        'chk_Importa_Fabricante
        '
        Me.chk_Importa_Fabricante.AutoSize = True
        Me.chk_Importa_Fabricante.Checked = True
        Me.chk_Importa_Fabricante.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Fabricante.Location = New System.Drawing.Point(7, 55)
        Me.chk_Importa_Fabricante.Name = "chk_Importa_Fabricante"
        Me.chk_Importa_Fabricante.Size = New System.Drawing.Size(80, 17)
        Me.chk_Importa_Fabricante.TabIndex = 1
        Me.chk_Importa_Fabricante.Text = "Fabricante"
        Me.chk_Importa_Fabricante.UseVisualStyleBackColor = True
        '
        'chk_Importa_Cep_Logradouros
        '
        Me.chk_Importa_Cep_Logradouros.AutoSize = True
        Me.chk_Importa_Cep_Logradouros.Checked = True
        Me.chk_Importa_Cep_Logradouros.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Cep_Logradouros.Location = New System.Drawing.Point(7, 38)
        Me.chk_Importa_Cep_Logradouros.Name = "chk_Importa_Cep_Logradouros"
        Me.chk_Importa_Cep_Logradouros.Size = New System.Drawing.Size(92, 17)
        Me.chk_Importa_Cep_Logradouros.TabIndex = 0
        Me.chk_Importa_Cep_Logradouros.Text = "Logradouros"
        Me.chk_Importa_Cep_Logradouros.UseVisualStyleBackColor = True
        '
        'Tcl_Principal
        '
        Me.Tcl_Principal.Controls.Add(Me.Tcl_Principal_Tpg_Relacionamento)
        Me.Tcl_Principal.Controls.Add(Me.Tcl_Principal_Tpg_Conversao)
        Me.Tcl_Principal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tcl_Principal.Location = New System.Drawing.Point(0, 0)
        Me.Tcl_Principal.Name = "Tcl_Principal"
        Me.Tcl_Principal.SelectedIndex = 0
        Me.Tcl_Principal.Size = New System.Drawing.Size(978, 707)
        Me.Tcl_Principal.TabIndex = 4
        '
        'Tcl_Principal_Tpg_Relacionamento
        '
        Me.Tcl_Principal_Tpg_Relacionamento.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Principal_Tpg_Relacionamento.Controls.Add(Me.gbx_Relacao_Tabelas)
        Me.Tcl_Principal_Tpg_Relacionamento.Location = New System.Drawing.Point(4, 22)
        Me.Tcl_Principal_Tpg_Relacionamento.Name = "Tcl_Principal_Tpg_Relacionamento"
        Me.Tcl_Principal_Tpg_Relacionamento.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Principal_Tpg_Relacionamento.Size = New System.Drawing.Size(970, 681)
        Me.Tcl_Principal_Tpg_Relacionamento.TabIndex = 0
        Me.Tcl_Principal_Tpg_Relacionamento.Text = "Relacionamento"
        '
        'Tcl_Principal_Tpg_Conversao
        '
        Me.Tcl_Principal_Tpg_Conversao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Principal_Tpg_Conversao.Controls.Add(Me.Gbx_Avisos)
        Me.Tcl_Principal_Tpg_Conversao.Controls.Add(Me.gbx_Check_Importacao)
        Me.Tcl_Principal_Tpg_Conversao.Location = New System.Drawing.Point(4, 22)
        Me.Tcl_Principal_Tpg_Conversao.Name = "Tcl_Principal_Tpg_Conversao"
        Me.Tcl_Principal_Tpg_Conversao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Principal_Tpg_Conversao.Size = New System.Drawing.Size(970, 681)
        Me.Tcl_Principal_Tpg_Conversao.TabIndex = 1
        Me.Tcl_Principal_Tpg_Conversao.Text = "Conversão"
        '
        'Gbx_Avisos
        '
        Me.Gbx_Avisos.Controls.Add(Me.txt_Erro_Importacao)
        Me.Gbx_Avisos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Gbx_Avisos.Location = New System.Drawing.Point(187, 3)
        Me.Gbx_Avisos.Name = "Gbx_Avisos"
        Me.Gbx_Avisos.Size = New System.Drawing.Size(780, 675)
        Me.Gbx_Avisos.TabIndex = 3
        Me.Gbx_Avisos.TabStop = False
        Me.Gbx_Avisos.Text = "Avisos"
        '
        'chk_Importa_Reles
        '
        Me.chk_Importa_Reles.AutoSize = True
        Me.chk_Importa_Reles.Checked = True
        Me.chk_Importa_Reles.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Importa_Reles.Location = New System.Drawing.Point(7, 466)
        Me.chk_Importa_Reles.Name = "chk_Importa_Reles"
        Me.chk_Importa_Reles.Size = New System.Drawing.Size(53, 17)
        Me.chk_Importa_Reles.TabIndex = 28
        Me.chk_Importa_Reles.Text = "Relés"
        Me.chk_Importa_Reles.UseVisualStyleBackColor = True
        '
        'Chk_Ajusta_Siglas
        '
        Me.Chk_Ajusta_Siglas.AutoSize = True
        Me.Chk_Ajusta_Siglas.Location = New System.Drawing.Point(823, 28)
        Me.Chk_Ajusta_Siglas.Name = "Chk_Ajusta_Siglas"
        Me.Chk_Ajusta_Siglas.Size = New System.Drawing.Size(91, 17)
        Me.Chk_Ajusta_Siglas.TabIndex = 78
        Me.Chk_Ajusta_Siglas.Text = "Ajusta Siglas"
        Me.Chk_Ajusta_Siglas.UseVisualStyleBackColor = True
        '
        'frm_Importa_Dados_Novo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(978, 732)
        Me.Controls.Add(Me.Tcl_Principal)
        Me.Controls.Add(Me.stsBarraSituacao)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frm_Importa_Dados_Novo"
        Me.Text = "Converte dados"
        Me.gbx_Relacao_Tabelas.ResumeLayout(False)
        Me.gbx_Relacao_Tabelas.PerformLayout()
        Me.stsBarraSituacao.ResumeLayout(False)
        Me.stsBarraSituacao.PerformLayout()
        Me.gbx_Check_Importacao.ResumeLayout(False)
        Me.gbx_Check_Importacao.PerformLayout()
        Me.Tcl_Principal.ResumeLayout(False)
        Me.Tcl_Principal_Tpg_Relacionamento.ResumeLayout(False)
        Me.Tcl_Principal_Tpg_Conversao.ResumeLayout(False)
        Me.Gbx_Avisos.ResumeLayout(False)
        Me.Gbx_Avisos.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
