Partial Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento abaixo é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.stsBarraSituacao = New System.Windows.Forms.StatusStrip()
        Me.pgb = New System.Windows.Forms.ToolStripProgressBar()
        Me.tsslblPerc = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslblInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pgb_Update = New System.Windows.Forms.ToolStripProgressBar()
        Me.tsslblPerc_Update = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslblInfo_Update = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btn_Ponto_Notavel = New System.Windows.Forms.Button()
        Me.btn_Un_Transformador = New System.Windows.Forms.Button()
        Me.btn_Eq_Transformador = New System.Windows.Forms.Button()
        Me.btn_Segmento_Media_Tensao = New System.Windows.Forms.Button()
        Me.btn_Un_Seccionador = New System.Windows.Forms.Button()
        Me.btn_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.btn_Arruma_Regiao_Un_Seccionadora = New System.Windows.Forms.Button()
        Me.btn_Segmento_Baixa_Tensao = New System.Windows.Forms.Button()
        Me.chk_Novas = New System.Windows.Forms.CheckBox()
        Me.btn_Ramal_Ligacao = New System.Windows.Forms.Button()
        Me.btn_Un_Consumidor = New System.Windows.Forms.Button()
        Me.btn_Monta_Sistema_Medicao = New System.Windows.Forms.Button()
        Me.btn_Un_Consumidor_Faturamento = New System.Windows.Forms.Button()
        Me.btn_Ajusta_Fase_Un_Transformador = New System.Windows.Forms.Button()
        Me.btn_Ajusta_Sigla_Descricao_Condutores = New System.Windows.Forms.Button()
        Me.btn_Ponto_Notavel_Rel = New System.Windows.Forms.Button()
        Me.btn_Reg_Ult_Tipo_Padrao_Medicao = New System.Windows.Forms.Button()
        Me.btn_Reg_Pri_Tipo_Padrao_Medicao = New System.Windows.Forms.Button()
        Me.btn_Reg_Prox_Tipo_Padrao_Medicao = New System.Windows.Forms.Button()
        Me.btn_Reg_Ant_Tipo_Padrao_Medicao = New System.Windows.Forms.Button()
        Me.btn_Cadastro_Tipo_Padrao_Medicao = New System.Windows.Forms.Button()
        Me.txt_Sg_Tipo_Padrao_Medicao = New System.Windows.Forms.TextBox()
        Me.lbl_Tipo_Padrao_Medicao = New System.Windows.Forms.Label()
        Me.txt_Ds_Tipo_Padrao_Medicao = New System.Windows.Forms.TextBox()
        Me.btn_Localiza_Tipo_Padrao_Medicao = New System.Windows.Forms.Button()
        Me.txt_Id_Tipo_Padrao_Medicao = New System.Windows.Forms.TextBox()
        Me.stsBarraSituacao.SuspendLayout()
        Me.SuspendLayout()
        '
        'stsBarraSituacao
        '
        Me.stsBarraSituacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.pgb, Me.tsslblPerc, Me.tsslblInfo, Me.pgb_Update, Me.tsslblPerc_Update, Me.tsslblInfo_Update})
        Me.stsBarraSituacao.Location = New System.Drawing.Point(0, 531)
        Me.stsBarraSituacao.Name = "stsBarraSituacao"
        Me.stsBarraSituacao.Size = New System.Drawing.Size(1098, 25)
        Me.stsBarraSituacao.SizingGrip = False
        Me.stsBarraSituacao.TabIndex = 33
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
        Me.tsslblPerc.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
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
        Me.tsslblInfo.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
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
        Me.tsslblPerc_Update.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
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
        Me.tsslblInfo_Update.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsslblInfo_Update.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tsslblInfo_Update.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsslblInfo_Update.Margin = New System.Windows.Forms.Padding(10, 3, 0, 2)
        Me.tsslblInfo_Update.Name = "tsslblInfo_Update"
        Me.tsslblInfo_Update.Size = New System.Drawing.Size(300, 20)
        Me.tsslblInfo_Update.Text = "Processando"
        Me.tsslblInfo_Update.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Ponto_Notavel
        '
        Me.btn_Ponto_Notavel.AutoSize = True
        Me.btn_Ponto_Notavel.Location = New System.Drawing.Point(726, 12)
        Me.btn_Ponto_Notavel.Name = "btn_Ponto_Notavel"
        Me.btn_Ponto_Notavel.Size = New System.Drawing.Size(179, 33)
        Me.btn_Ponto_Notavel.TabIndex = 34
        Me.btn_Ponto_Notavel.Text = "Ponto Notável"
        Me.btn_Ponto_Notavel.UseVisualStyleBackColor = True
        '
        'btn_Un_Transformador
        '
        Me.btn_Un_Transformador.AutoSize = True
        Me.btn_Un_Transformador.Location = New System.Drawing.Point(726, 51)
        Me.btn_Un_Transformador.Name = "btn_Un_Transformador"
        Me.btn_Un_Transformador.Size = New System.Drawing.Size(179, 33)
        Me.btn_Un_Transformador.TabIndex = 35
        Me.btn_Un_Transformador.Text = "Unidade Transformador"
        Me.btn_Un_Transformador.UseVisualStyleBackColor = True
        '
        'btn_Eq_Transformador
        '
        Me.btn_Eq_Transformador.AutoSize = True
        Me.btn_Eq_Transformador.Location = New System.Drawing.Point(726, 90)
        Me.btn_Eq_Transformador.Name = "btn_Eq_Transformador"
        Me.btn_Eq_Transformador.Size = New System.Drawing.Size(179, 33)
        Me.btn_Eq_Transformador.TabIndex = 36
        Me.btn_Eq_Transformador.Text = "Equipamento Transformador"
        Me.btn_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'btn_Segmento_Media_Tensao
        '
        Me.btn_Segmento_Media_Tensao.AutoSize = True
        Me.btn_Segmento_Media_Tensao.Location = New System.Drawing.Point(726, 129)
        Me.btn_Segmento_Media_Tensao.Name = "btn_Segmento_Media_Tensao"
        Me.btn_Segmento_Media_Tensao.Size = New System.Drawing.Size(179, 33)
        Me.btn_Segmento_Media_Tensao.TabIndex = 37
        Me.btn_Segmento_Media_Tensao.Text = "Segmento Média Tensão"
        Me.btn_Segmento_Media_Tensao.UseVisualStyleBackColor = True
        '
        'btn_Un_Seccionador
        '
        Me.btn_Un_Seccionador.AutoSize = True
        Me.btn_Un_Seccionador.Location = New System.Drawing.Point(726, 168)
        Me.btn_Un_Seccionador.Name = "btn_Un_Seccionador"
        Me.btn_Un_Seccionador.Size = New System.Drawing.Size(179, 33)
        Me.btn_Un_Seccionador.TabIndex = 38
        Me.btn_Un_Seccionador.Text = "Unidade Seccionador"
        Me.btn_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'btn_Eq_Seccionador
        '
        Me.btn_Eq_Seccionador.AutoSize = True
        Me.btn_Eq_Seccionador.Location = New System.Drawing.Point(726, 207)
        Me.btn_Eq_Seccionador.Name = "btn_Eq_Seccionador"
        Me.btn_Eq_Seccionador.Size = New System.Drawing.Size(179, 33)
        Me.btn_Eq_Seccionador.TabIndex = 39
        Me.btn_Eq_Seccionador.Text = "Equipamento Seccionador"
        Me.btn_Eq_Seccionador.UseVisualStyleBackColor = True
        '
        'btn_Arruma_Regiao_Un_Seccionadora
        '
        Me.btn_Arruma_Regiao_Un_Seccionadora.AutoSize = True
        Me.btn_Arruma_Regiao_Un_Seccionadora.Location = New System.Drawing.Point(12, 32)
        Me.btn_Arruma_Regiao_Un_Seccionadora.Name = "btn_Arruma_Regiao_Un_Seccionadora"
        Me.btn_Arruma_Regiao_Un_Seccionadora.Size = New System.Drawing.Size(211, 33)
        Me.btn_Arruma_Regiao_Un_Seccionadora.TabIndex = 40
        Me.btn_Arruma_Regiao_Un_Seccionadora.Text = "Arruma Região Unidade Seccionador"
        Me.btn_Arruma_Regiao_Un_Seccionadora.UseVisualStyleBackColor = True
        '
        'btn_Segmento_Baixa_Tensao
        '
        Me.btn_Segmento_Baixa_Tensao.AutoSize = True
        Me.btn_Segmento_Baixa_Tensao.Location = New System.Drawing.Point(726, 246)
        Me.btn_Segmento_Baixa_Tensao.Name = "btn_Segmento_Baixa_Tensao"
        Me.btn_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(179, 33)
        Me.btn_Segmento_Baixa_Tensao.TabIndex = 41
        Me.btn_Segmento_Baixa_Tensao.Text = "Segmento Baixa Tensão"
        Me.btn_Segmento_Baixa_Tensao.UseVisualStyleBackColor = True
        '
        'chk_Novas
        '
        Me.chk_Novas.AutoSize = True
        Me.chk_Novas.Location = New System.Drawing.Point(544, 20)
        Me.chk_Novas.Name = "chk_Novas"
        Me.chk_Novas.Size = New System.Drawing.Size(59, 19)
        Me.chk_Novas.TabIndex = 42
        Me.chk_Novas.Text = "Novas"
        Me.chk_Novas.UseVisualStyleBackColor = True
        '
        'btn_Ramal_Ligacao
        '
        Me.btn_Ramal_Ligacao.AutoSize = True
        Me.btn_Ramal_Ligacao.Location = New System.Drawing.Point(726, 285)
        Me.btn_Ramal_Ligacao.Name = "btn_Ramal_Ligacao"
        Me.btn_Ramal_Ligacao.Size = New System.Drawing.Size(179, 33)
        Me.btn_Ramal_Ligacao.TabIndex = 43
        Me.btn_Ramal_Ligacao.Text = "Ramal de Ligação"
        Me.btn_Ramal_Ligacao.UseVisualStyleBackColor = True
        '
        'btn_Un_Consumidor
        '
        Me.btn_Un_Consumidor.AutoSize = True
        Me.btn_Un_Consumidor.Location = New System.Drawing.Point(726, 324)
        Me.btn_Un_Consumidor.Name = "btn_Un_Consumidor"
        Me.btn_Un_Consumidor.Size = New System.Drawing.Size(179, 33)
        Me.btn_Un_Consumidor.TabIndex = 44
        Me.btn_Un_Consumidor.Text = "Unidade Consumidor"
        Me.btn_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'btn_Monta_Sistema_Medicao
        '
        Me.btn_Monta_Sistema_Medicao.AutoSize = True
        Me.btn_Monta_Sistema_Medicao.Location = New System.Drawing.Point(12, 71)
        Me.btn_Monta_Sistema_Medicao.Name = "btn_Monta_Sistema_Medicao"
        Me.btn_Monta_Sistema_Medicao.Size = New System.Drawing.Size(145, 31)
        Me.btn_Monta_Sistema_Medicao.TabIndex = 45
        Me.btn_Monta_Sistema_Medicao.Text = "Monta Sistema Medicao"
        Me.btn_Monta_Sistema_Medicao.UseVisualStyleBackColor = True
        '
        'btn_Un_Consumidor_Faturamento
        '
        Me.btn_Un_Consumidor_Faturamento.AutoSize = True
        Me.btn_Un_Consumidor_Faturamento.Location = New System.Drawing.Point(12, 107)
        Me.btn_Un_Consumidor_Faturamento.Name = "btn_Un_Consumidor_Faturamento"
        Me.btn_Un_Consumidor_Faturamento.Size = New System.Drawing.Size(145, 31)
        Me.btn_Un_Consumidor_Faturamento.TabIndex = 46
        Me.btn_Un_Consumidor_Faturamento.Text = "Faturamento"
        Me.btn_Un_Consumidor_Faturamento.UseVisualStyleBackColor = True
        '
        'btn_Ajusta_Fase_Un_Transformador
        '
        Me.btn_Ajusta_Fase_Un_Transformador.AutoSize = True
        Me.btn_Ajusta_Fase_Un_Transformador.Location = New System.Drawing.Point(12, 144)
        Me.btn_Ajusta_Fase_Un_Transformador.Name = "btn_Ajusta_Fase_Un_Transformador"
        Me.btn_Ajusta_Fase_Un_Transformador.Size = New System.Drawing.Size(272, 31)
        Me.btn_Ajusta_Fase_Un_Transformador.TabIndex = 47
        Me.btn_Ajusta_Fase_Un_Transformador.Text = "Ajusta Fase Secundária e Terciária Transformador"
        Me.btn_Ajusta_Fase_Un_Transformador.UseVisualStyleBackColor = True
        '
        'btn_Ajusta_Sigla_Descricao_Condutores
        '
        Me.btn_Ajusta_Sigla_Descricao_Condutores.Location = New System.Drawing.Point(12, 185)
        Me.btn_Ajusta_Sigla_Descricao_Condutores.Name = "btn_Ajusta_Sigla_Descricao_Condutores"
        Me.btn_Ajusta_Sigla_Descricao_Condutores.Size = New System.Drawing.Size(224, 32)
        Me.btn_Ajusta_Sigla_Descricao_Condutores.TabIndex = 48
        Me.btn_Ajusta_Sigla_Descricao_Condutores.Text = "Ajusta Sigla Descrição Condutores"
        Me.btn_Ajusta_Sigla_Descricao_Condutores.UseVisualStyleBackColor = True
        '
        'btn_Ponto_Notavel_Rel
        '
        Me.btn_Ponto_Notavel_Rel.AutoSize = True
        Me.btn_Ponto_Notavel_Rel.Location = New System.Drawing.Point(911, 12)
        Me.btn_Ponto_Notavel_Rel.Name = "btn_Ponto_Notavel_Rel"
        Me.btn_Ponto_Notavel_Rel.Size = New System.Drawing.Size(179, 33)
        Me.btn_Ponto_Notavel_Rel.TabIndex = 49
        Me.btn_Ponto_Notavel_Rel.Text = "Ponto Notável Vinculo"
        Me.btn_Ponto_Notavel_Rel.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ult_Tipo_Padrao_Medicao
        '
        Me.btn_Reg_Ult_Tipo_Padrao_Medicao.Image = My.Resources.Resources.seta_ultimo
        Me.btn_Reg_Ult_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(430, 505)
        Me.btn_Reg_Ult_Tipo_Padrao_Medicao.Name = "btn_Reg_Ult_Tipo_Padrao_Medicao"
        Me.btn_Reg_Ult_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ult_Tipo_Padrao_Medicao.TabIndex = 56
        Me.btn_Reg_Ult_Tipo_Padrao_Medicao.TabStop = False
        Me.btn_Reg_Ult_Tipo_Padrao_Medicao.UseVisualStyleBackColor = True
        '
        'btn_Reg_Pri_Tipo_Padrao_Medicao
        '
        Me.btn_Reg_Pri_Tipo_Padrao_Medicao.Image = My.Resources.Resources.seta_primeiro
        Me.btn_Reg_Pri_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(361, 505)
        Me.btn_Reg_Pri_Tipo_Padrao_Medicao.Name = "btn_Reg_Pri_Tipo_Padrao_Medicao"
        Me.btn_Reg_Pri_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Pri_Tipo_Padrao_Medicao.TabIndex = 53
        Me.btn_Reg_Pri_Tipo_Padrao_Medicao.TabStop = False
        Me.btn_Reg_Pri_Tipo_Padrao_Medicao.UseVisualStyleBackColor = True
        '
        'btn_Reg_Prox_Tipo_Padrao_Medicao
        '
        Me.btn_Reg_Prox_Tipo_Padrao_Medicao.Image = My.Resources.Resources.seta_proximo
        Me.btn_Reg_Prox_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(407, 505)
        Me.btn_Reg_Prox_Tipo_Padrao_Medicao.Name = "btn_Reg_Prox_Tipo_Padrao_Medicao"
        Me.btn_Reg_Prox_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Prox_Tipo_Padrao_Medicao.TabIndex = 55
        Me.btn_Reg_Prox_Tipo_Padrao_Medicao.TabStop = False
        Me.btn_Reg_Prox_Tipo_Padrao_Medicao.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ant_Tipo_Padrao_Medicao
        '
        Me.btn_Reg_Ant_Tipo_Padrao_Medicao.Image = My.Resources.Resources.seta_anterior
        Me.btn_Reg_Ant_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(384, 505)
        Me.btn_Reg_Ant_Tipo_Padrao_Medicao.Name = "btn_Reg_Ant_Tipo_Padrao_Medicao"
        Me.btn_Reg_Ant_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ant_Tipo_Padrao_Medicao.TabIndex = 54
        Me.btn_Reg_Ant_Tipo_Padrao_Medicao.TabStop = False
        Me.btn_Reg_Ant_Tipo_Padrao_Medicao.UseVisualStyleBackColor = True
        '
        'btn_Cadastro_Tipo_Padrao_Medicao
        '
        Me.btn_Cadastro_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cadastro_Tipo_Padrao_Medicao.Image = My.Resources.Resources.add1
        Me.btn_Cadastro_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(453, 505)
        Me.btn_Cadastro_Tipo_Padrao_Medicao.Name = "btn_Cadastro_Tipo_Padrao_Medicao"
        Me.btn_Cadastro_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.btn_Cadastro_Tipo_Padrao_Medicao.TabIndex = 57
        Me.btn_Cadastro_Tipo_Padrao_Medicao.TabStop = False
        Me.btn_Cadastro_Tipo_Padrao_Medicao.UseVisualStyleBackColor = True
        '
        'txt_Sg_Tipo_Padrao_Medicao
        '
        Me.txt_Sg_Tipo_Padrao_Medicao.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sg_Tipo_Padrao_Medicao.Enabled = False
        Me.txt_Sg_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Sg_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(480, 505)
        Me.txt_Sg_Tipo_Padrao_Medicao.MaxLength = 2
        Me.txt_Sg_Tipo_Padrao_Medicao.Name = "txt_Sg_Tipo_Padrao_Medicao"
        Me.txt_Sg_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(43, 23)
        Me.txt_Sg_Tipo_Padrao_Medicao.TabIndex = 58
        Me.txt_Sg_Tipo_Padrao_Medicao.TabStop = False
        Me.txt_Sg_Tipo_Padrao_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Tipo_Padrao_Medicao
        '
        Me.lbl_Tipo_Padrao_Medicao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Tipo_Padrao_Medicao.AutoSize = True
        Me.lbl_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(107, 508)
        Me.lbl_Tipo_Padrao_Medicao.Name = "lbl_Tipo_Padrao_Medicao"
        Me.lbl_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(73, 15)
        Me.lbl_Tipo_Padrao_Medicao.TabIndex = 50
        Me.lbl_Tipo_Padrao_Medicao.Text = "Tipo Padrão:"
        Me.lbl_Tipo_Padrao_Medicao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Ds_Tipo_Padrao_Medicao
        '
        Me.txt_Ds_Tipo_Padrao_Medicao.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Ds_Tipo_Padrao_Medicao.Enabled = False
        Me.txt_Ds_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ds_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(529, 505)
        Me.txt_Ds_Tipo_Padrao_Medicao.MaxLength = 255
        Me.txt_Ds_Tipo_Padrao_Medicao.Name = "txt_Ds_Tipo_Padrao_Medicao"
        Me.txt_Ds_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(495, 23)
        Me.txt_Ds_Tipo_Padrao_Medicao.TabIndex = 59
        Me.txt_Ds_Tipo_Padrao_Medicao.TabStop = False
        '
        'btn_Localiza_Tipo_Padrao_Medicao
        '
        Me.btn_Localiza_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Localiza_Tipo_Padrao_Medicao.Image = My.Resources.Resources.search1
        Me.btn_Localiza_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(338, 505)
        Me.btn_Localiza_Tipo_Padrao_Medicao.Name = "btn_Localiza_Tipo_Padrao_Medicao"
        Me.btn_Localiza_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.btn_Localiza_Tipo_Padrao_Medicao.TabIndex = 52
        Me.btn_Localiza_Tipo_Padrao_Medicao.TabStop = False
        Me.btn_Localiza_Tipo_Padrao_Medicao.UseVisualStyleBackColor = True
        '
        'txt_Id_Tipo_Padrao_Medicao
        '
        Me.txt_Id_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Id_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(204, 505)
        Me.txt_Id_Tipo_Padrao_Medicao.MaxLength = 20
        Me.txt_Id_Tipo_Padrao_Medicao.Name = "txt_Id_Tipo_Padrao_Medicao"
        Me.txt_Id_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(130, 23)
        Me.txt_Id_Tipo_Padrao_Medicao.TabIndex = 51
        Me.txt_Id_Tipo_Padrao_Medicao.Text = "0"
        Me.txt_Id_Tipo_Padrao_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frm_Relacao_Tabelas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1098, 556)
        Me.Controls.Add(Me.btn_Reg_Ult_Tipo_Padrao_Medicao)
        Me.Controls.Add(Me.btn_Reg_Pri_Tipo_Padrao_Medicao)
        Me.Controls.Add(Me.btn_Reg_Prox_Tipo_Padrao_Medicao)
        Me.Controls.Add(Me.btn_Reg_Ant_Tipo_Padrao_Medicao)
        Me.Controls.Add(Me.btn_Cadastro_Tipo_Padrao_Medicao)
        Me.Controls.Add(Me.txt_Sg_Tipo_Padrao_Medicao)
        Me.Controls.Add(Me.lbl_Tipo_Padrao_Medicao)
        Me.Controls.Add(Me.txt_Ds_Tipo_Padrao_Medicao)
        Me.Controls.Add(Me.btn_Localiza_Tipo_Padrao_Medicao)
        Me.Controls.Add(Me.txt_Id_Tipo_Padrao_Medicao)
        Me.Controls.Add(Me.btn_Ponto_Notavel_Rel)
        Me.Controls.Add(Me.btn_Ajusta_Sigla_Descricao_Condutores)
        Me.Controls.Add(Me.btn_Ajusta_Fase_Un_Transformador)
        Me.Controls.Add(Me.btn_Un_Consumidor_Faturamento)
        Me.Controls.Add(Me.btn_Monta_Sistema_Medicao)
        Me.Controls.Add(Me.btn_Un_Consumidor)
        Me.Controls.Add(Me.btn_Ramal_Ligacao)
        Me.Controls.Add(Me.chk_Novas)
        Me.Controls.Add(Me.btn_Segmento_Baixa_Tensao)
        Me.Controls.Add(Me.btn_Arruma_Regiao_Un_Seccionadora)
        Me.Controls.Add(Me.btn_Eq_Seccionador)
        Me.Controls.Add(Me.btn_Un_Seccionador)
        Me.Controls.Add(Me.btn_Segmento_Media_Tensao)
        Me.Controls.Add(Me.btn_Eq_Transformador)
        Me.Controls.Add(Me.btn_Un_Transformador)
        Me.Controls.Add(Me.btn_Ponto_Notavel)
        Me.Controls.Add(Me.stsBarraSituacao)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Relacao_Tabelas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relacionamento de Tabelas"
        Me.stsBarraSituacao.ResumeLayout(False)
        Me.stsBarraSituacao.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
