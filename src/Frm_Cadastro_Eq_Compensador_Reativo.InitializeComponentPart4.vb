Partial Public Class Frm_Cadastro_Eq_Compensador_Reativo
    Inherits Form

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Txt_Ds_Posicao_Eq_Compensador_Reativo.Name = "Txt_Ds_Posicao_Eq_Compensador_Reativo"
        Txt_Ds_Posicao_Eq_Compensador_Reativo.Size = New Size(451, 23)
        Txt_Ds_Posicao_Eq_Compensador_Reativo.TabIndex = 39
        Txt_Ds_Posicao_Eq_Compensador_Reativo.TabStop = False
        Txt_Id_Posicao_Eq_Compensador_Reativo.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Posicao_Eq_Compensador_Reativo.Location = New Point(104, 94)
        Txt_Id_Posicao_Eq_Compensador_Reativo.MaxLength = 20
        Txt_Id_Posicao_Eq_Compensador_Reativo.Name = "Txt_Id_Posicao_Eq_Compensador_Reativo"
        Txt_Id_Posicao_Eq_Compensador_Reativo.Size = New Size(130, 23)
        Txt_Id_Posicao_Eq_Compensador_Reativo.TabIndex = 31
        Txt_Id_Posicao_Eq_Compensador_Reativo.Text = "0"
        Txt_Id_Posicao_Eq_Compensador_Reativo.TextAlign = HorizontalAlignment.Right
        Txt_Sg_Situacao_Eq_Compensador_Reativo.BackColor = SystemColors.Control
        Txt_Sg_Situacao_Eq_Compensador_Reativo.Enabled = False
        Txt_Sg_Situacao_Eq_Compensador_Reativo.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Situacao_Eq_Compensador_Reativo.Location = New Point(380, 65)
        Txt_Sg_Situacao_Eq_Compensador_Reativo.MaxLength = 20
        Txt_Sg_Situacao_Eq_Compensador_Reativo.Name = "Txt_Sg_Situacao_Eq_Compensador_Reativo"
        Txt_Sg_Situacao_Eq_Compensador_Reativo.Size = New Size(101, 23)
        Txt_Sg_Situacao_Eq_Compensador_Reativo.TabIndex = 28
        Txt_Sg_Situacao_Eq_Compensador_Reativo.TabStop = False
        Txt_Sg_Situacao_Eq_Compensador_Reativo.TextAlign = HorizontalAlignment.Center
        Lbl_Situacao_Eq_Compensador_Reativo.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Lbl_Situacao_Eq_Compensador_Reativo.AutoSize = True
        Lbl_Situacao_Eq_Compensador_Reativo.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Lbl_Situacao_Eq_Compensador_Reativo.Location = New Point(7, 69)
        Lbl_Situacao_Eq_Compensador_Reativo.Name = "Lbl_Situacao_Eq_Compensador_Reativo"
        Lbl_Situacao_Eq_Compensador_Reativo.Size = New Size(55, 15)
        Lbl_Situacao_Eq_Compensador_Reativo.TabIndex = 20
        Lbl_Situacao_Eq_Compensador_Reativo.Text = "Situação:"
        Lbl_Situacao_Eq_Compensador_Reativo.TextAlign = ContentAlignment.TopRight
        Txt_Ds_Situacao_Eq_Compensador_Reativo.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Situacao_Eq_Compensador_Reativo.BackColor = SystemColors.Control
        Txt_Ds_Situacao_Eq_Compensador_Reativo.Enabled = False
        Txt_Ds_Situacao_Eq_Compensador_Reativo.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Situacao_Eq_Compensador_Reativo.Location = New Point(487, 65)
        Txt_Ds_Situacao_Eq_Compensador_Reativo.MaxLength = 255
        Txt_Ds_Situacao_Eq_Compensador_Reativo.Name = "Txt_Ds_Situacao_Eq_Compensador_Reativo"
        Txt_Ds_Situacao_Eq_Compensador_Reativo.Size = New Size(451, 23)
        Txt_Ds_Situacao_Eq_Compensador_Reativo.TabIndex = 29
        Txt_Ds_Situacao_Eq_Compensador_Reativo.TabStop = False
        Txt_Id_Situacao_Eq_Compensador_Reativo.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Situacao_Eq_Compensador_Reativo.Location = New Point(104, 65)
        Txt_Id_Situacao_Eq_Compensador_Reativo.MaxLength = 20
        Txt_Id_Situacao_Eq_Compensador_Reativo.Name = "Txt_Id_Situacao_Eq_Compensador_Reativo"
        Txt_Id_Situacao_Eq_Compensador_Reativo.Size = New Size(130, 23)
        Txt_Id_Situacao_Eq_Compensador_Reativo.TabIndex = 21
        Txt_Id_Situacao_Eq_Compensador_Reativo.Text = "0"
        Txt_Id_Situacao_Eq_Compensador_Reativo.TextAlign = HorizontalAlignment.Right
        Txt_Sg_Tipo_Compensador_Reativo.BackColor = SystemColors.Control
        Txt_Sg_Tipo_Compensador_Reativo.Enabled = False
        Txt_Sg_Tipo_Compensador_Reativo.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Tipo_Compensador_Reativo.Location = New Point(380, 36)
        Txt_Sg_Tipo_Compensador_Reativo.MaxLength = 2
        Txt_Sg_Tipo_Compensador_Reativo.Name = "Txt_Sg_Tipo_Compensador_Reativo"
        Txt_Sg_Tipo_Compensador_Reativo.Size = New Size(36, 23)
        Txt_Sg_Tipo_Compensador_Reativo.TabIndex = 18
        Txt_Sg_Tipo_Compensador_Reativo.TabStop = False
        Txt_Sg_Tipo_Compensador_Reativo.TextAlign = HorizontalAlignment.Center
        Lbl_Tipo_Compensador_Reativo.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Lbl_Tipo_Compensador_Reativo.AutoSize = True
        Lbl_Tipo_Compensador_Reativo.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Compensador_Reativo.Location = New Point(7, 40)
        Lbl_Tipo_Compensador_Reativo.Name = "Lbl_Tipo_Compensador_Reativo"
        Lbl_Tipo_Compensador_Reativo.Size = New Size(33, 15)
        Lbl_Tipo_Compensador_Reativo.TabIndex = 10
        Lbl_Tipo_Compensador_Reativo.Text = "Tipo:"
        Lbl_Tipo_Compensador_Reativo.TextAlign = ContentAlignment.TopRight
        Txt_Ds_Tipo_Compensador_Reativo.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Tipo_Compensador_Reativo.BackColor = SystemColors.Control
        Txt_Ds_Tipo_Compensador_Reativo.Enabled = False
        Txt_Ds_Tipo_Compensador_Reativo.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Compensador_Reativo.Location = New Point(422, 36)
        Txt_Ds_Tipo_Compensador_Reativo.MaxLength = 255
        Txt_Ds_Tipo_Compensador_Reativo.Name = "Txt_Ds_Tipo_Compensador_Reativo"
        Txt_Ds_Tipo_Compensador_Reativo.Size = New Size(516, 23)
        Txt_Ds_Tipo_Compensador_Reativo.TabIndex = 19
        Txt_Ds_Tipo_Compensador_Reativo.TabStop = False
        Txt_Id_Tipo_Compensador_Reativo.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Compensador_Reativo.Location = New Point(104, 36)
        Txt_Id_Tipo_Compensador_Reativo.MaxLength = 20
        Txt_Id_Tipo_Compensador_Reativo.Name = "Txt_Id_Tipo_Compensador_Reativo"
        Txt_Id_Tipo_Compensador_Reativo.Size = New Size(130, 23)
        Txt_Id_Tipo_Compensador_Reativo.TabIndex = 11
        Txt_Id_Tipo_Compensador_Reativo.Text = "0"
        Txt_Id_Tipo_Compensador_Reativo.TextAlign = HorizontalAlignment.Right
        Txt_In_Un_Compensador_Reativo.BackColor = SystemColors.Control
        Txt_In_Un_Compensador_Reativo.Enabled = False
        Txt_In_Un_Compensador_Reativo.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_In_Un_Compensador_Reativo.Location = New Point(380, 7)
        Txt_In_Un_Compensador_Reativo.MaxLength = 10
        Txt_In_Un_Compensador_Reativo.Name = "Txt_In_Un_Compensador_Reativo"
        Txt_In_Un_Compensador_Reativo.Size = New Size(76, 23)
        Txt_In_Un_Compensador_Reativo.TabIndex = 8
        Txt_In_Un_Compensador_Reativo.TabStop = False
        Txt_In_Un_Compensador_Reativo.TextAlign = HorizontalAlignment.Center
        Lbl_Un_Compensador_Reativo.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Lbl_Un_Compensador_Reativo.AutoSize = True
        Lbl_Un_Compensador_Reativo.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Lbl_Un_Compensador_Reativo.Location = New Point(7, 11)
        Lbl_Un_Compensador_Reativo.Name = "Lbl_Un_Compensador_Reativo"
        Lbl_Un_Compensador_Reativo.Size = New Size(96, 15)
        Lbl_Un_Compensador_Reativo.TabIndex = 0
        Lbl_Un_Compensador_Reativo.Text = "Un.Com.Reativo:"
        Lbl_Un_Compensador_Reativo.TextAlign = ContentAlignment.TopRight
        Txt_Ds_Un_Compensador_Reativo.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Un_Compensador_Reativo.BackColor = SystemColors.Control
        Txt_Ds_Un_Compensador_Reativo.Enabled = False
        Txt_Ds_Un_Compensador_Reativo.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Un_Compensador_Reativo.Location = New Point(462, 7)
        Txt_Ds_Un_Compensador_Reativo.MaxLength = 255
        Txt_Ds_Un_Compensador_Reativo.Name = "Txt_Ds_Un_Compensador_Reativo"
        Txt_Ds_Un_Compensador_Reativo.Size = New Size(476, 23)
        Txt_Ds_Un_Compensador_Reativo.TabIndex = 9
        Txt_Ds_Un_Compensador_Reativo.TabStop = False
        Txt_Id_Un_Compensador_Reativo.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Un_Compensador_Reativo.Location = New Point(104, 7)
        Txt_Id_Un_Compensador_Reativo.MaxLength = 20
        Txt_Id_Un_Compensador_Reativo.Name = "Txt_Id_Un_Compensador_Reativo"
        Txt_Id_Un_Compensador_Reativo.Size = New Size(130, 23)
        Txt_Id_Un_Compensador_Reativo.TabIndex = 1
        Txt_Id_Un_Compensador_Reativo.Text = "0"
        Txt_Id_Un_Compensador_Reativo.TextAlign = HorizontalAlignment.Right
        Tcl_Dados_Tpg_Outros.BackColor = SystemColors.Control
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Ult_Tipo_Controle)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Pri_Tipo_Controle)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Prox_Tipo_Controle)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Ant_Tipo_Controle)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Cadastro_Tipo_Controle)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Sg_Tipo_Controle)
        Tcl_Dados_Tpg_Outros.Controls.Add(Lbl_Tipo_Controle)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Ds_Tipo_Controle)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Localiza_Tipo_Controle)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Id_Tipo_Controle)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Ult_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Pri_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Prox_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Ant_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Cadastro_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Sg_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Lbl_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Ds_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Localiza_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Id_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Ult_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Pri_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Prox_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Ant_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Cadastro_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Sg_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Lbl_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Ds_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Id_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Localiza_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Vl_Tipo_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Lbl_Tipo_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Id_Tipo_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Ds_Tipo_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Localiza_Tipo_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Cadastro_Tipo_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Ant_Tipo_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Prox_Tipo_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Pri_Tipo_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Ult_Tipo_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Ult_Tipo_Potencia_Reativa)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Pri_Tipo_Potencia_Reativa)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Prox_Tipo_Potencia_Reativa)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Ant_Tipo_Potencia_Reativa)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Cadastro_Tipo_Potencia_Reativa)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Vl_Tipo_Potencia_Reativa)
        Tcl_Dados_Tpg_Outros.Controls.Add(Lbl_Tipo_Potencia_Reativa)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Ds_Tipo_Potencia_Reativa)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Localiza_Tipo_Potencia_Reativa)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Id_Tipo_Potencia_Reativa)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Sg_Tipo_Capacidade_Elo_Fusivel)
        Tcl_Dados_Tpg_Outros.Controls.Add(Lbl_Tipo_Capacidade_Elo_Fusivel)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Ds_Tipo_Capacidade_Elo_Fusivel)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Id_Tipo_Capacidade_Elo_Fusivel)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Localiza_Tipo_Capacidade_Elo_Fusivel)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Vl_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Lbl_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Ds_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Txt_Id_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Ult_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Pri_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Prox_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Reg_Ant_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Cadastro_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Btn_Localiza_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Outros.Location = New Point(4, 24)
        Tcl_Dados_Tpg_Outros.Name = "Tcl_Dados_Tpg_Outros"
        Tcl_Dados_Tpg_Outros.Padding = New Padding(3)
        Tcl_Dados_Tpg_Outros.Size = New Size(948, 240)
        Tcl_Dados_Tpg_Outros.TabIndex = 1
        Tcl_Dados_Tpg_Outros.Text = "Outros"
        Txt_Sg_Tipo_Controle.BackColor = SystemColors.Control
        Txt_Sg_Tipo_Controle.Enabled = False
        Txt_Sg_Tipo_Controle.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Tipo_Controle.Location = New Point(380, 180)
        Txt_Sg_Tipo_Controle.MaxLength = 2
        Txt_Sg_Tipo_Controle.Name = "Txt_Sg_Tipo_Controle"
        Txt_Sg_Tipo_Controle.Size = New Size(33, 23)
        Txt_Sg_Tipo_Controle.TabIndex = 77
        Txt_Sg_Tipo_Controle.TabStop = False
        Txt_Sg_Tipo_Controle.TextAlign = HorizontalAlignment.Center
        Lbl_Tipo_Controle.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Lbl_Tipo_Controle.AutoSize = True
        Lbl_Tipo_Controle.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Controle.Location = New Point(7, 184)
        Lbl_Tipo_Controle.Name = "Lbl_Tipo_Controle"
        Lbl_Tipo_Controle.Size = New Size(82, 15)
        Lbl_Tipo_Controle.TabIndex = 69
        Lbl_Tipo_Controle.Text = "Tipo Controle:"
        Lbl_Tipo_Controle.TextAlign = ContentAlignment.TopRight
        Txt_Ds_Tipo_Controle.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Tipo_Controle.BackColor = SystemColors.Control
        Txt_Ds_Tipo_Controle.Enabled = False
        Txt_Ds_Tipo_Controle.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Controle.Location = New Point(419, 180)
        Txt_Ds_Tipo_Controle.MaxLength = 255
        Txt_Ds_Tipo_Controle.Name = "Txt_Ds_Tipo_Controle"
        Txt_Ds_Tipo_Controle.Size = New Size(517, 23)
        Txt_Ds_Tipo_Controle.TabIndex = 78
        Txt_Ds_Tipo_Controle.TabStop = False
        Txt_Id_Tipo_Controle.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Controle.Location = New Point(104, 180)
        Txt_Id_Tipo_Controle.MaxLength = 20
        Txt_Id_Tipo_Controle.Name = "Txt_Id_Tipo_Controle"
        Txt_Id_Tipo_Controle.Size = New Size(130, 23)
        Txt_Id_Tipo_Controle.TabIndex = 70
        Txt_Id_Tipo_Controle.Text = "0"
        Txt_Id_Tipo_Controle.TextAlign = HorizontalAlignment.Right
        Txt_Sg_Tipo_Instalacao.BackColor = SystemColors.Control
        Txt_Sg_Tipo_Instalacao.Enabled = False
        Txt_Sg_Tipo_Instalacao.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Tipo_Instalacao.Location = New Point(380, 152)
        Txt_Sg_Tipo_Instalacao.MaxLength = 15
        Txt_Sg_Tipo_Instalacao.Name = "Txt_Sg_Tipo_Instalacao"
        Txt_Sg_Tipo_Instalacao.Size = New Size(101, 23)
        Txt_Sg_Tipo_Instalacao.TabIndex = 58
        Txt_Sg_Tipo_Instalacao.TabStop = False
        Txt_Sg_Tipo_Instalacao.TextAlign = HorizontalAlignment.Center
        Lbl_Tipo_Instalacao.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Lbl_Tipo_Instalacao.AutoSize = True
        Lbl_Tipo_Instalacao.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Instalacao.Location = New Point(7, 155)
        Lbl_Tipo_Instalacao.Name = "Lbl_Tipo_Instalacao"
        Lbl_Tipo_Instalacao.Size = New Size(89, 15)
        Lbl_Tipo_Instalacao.TabIndex = 50
        Lbl_Tipo_Instalacao.Text = "Tipo Instalação:"
        Lbl_Tipo_Instalacao.TextAlign = ContentAlignment.TopRight
        Txt_Ds_Tipo_Instalacao.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Tipo_Instalacao.BackColor = SystemColors.Control
        Txt_Ds_Tipo_Instalacao.Enabled = False
        Txt_Ds_Tipo_Instalacao.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Instalacao.Location = New Point(487, 152)
        Txt_Ds_Tipo_Instalacao.MaxLength = 255
        Txt_Ds_Tipo_Instalacao.Name = "Txt_Ds_Tipo_Instalacao"
        Txt_Ds_Tipo_Instalacao.Size = New Size(449, 23)
        Txt_Ds_Tipo_Instalacao.TabIndex = 59
        Txt_Ds_Tipo_Instalacao.TabStop = False
        Txt_Id_Tipo_Instalacao.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Instalacao.Location = New Point(104, 152)
        Txt_Id_Tipo_Instalacao.MaxLength = 20
        Txt_Id_Tipo_Instalacao.Name = "Txt_Id_Tipo_Instalacao"
        Txt_Id_Tipo_Instalacao.Size = New Size(130, 23)
        Txt_Id_Tipo_Instalacao.TabIndex = 51
        Txt_Id_Tipo_Instalacao.Text = "0"
        Txt_Id_Tipo_Instalacao.TextAlign = HorizontalAlignment.Right
        Txt_Sg_Tipo_Fase_Conexao.BackColor = SystemColors.Control
        Txt_Sg_Tipo_Fase_Conexao.Enabled = False
        Txt_Sg_Tipo_Fase_Conexao.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Tipo_Fase_Conexao.Location = New Point(380, 123)
        Txt_Sg_Tipo_Fase_Conexao.MaxLength = 4
        Txt_Sg_Tipo_Fase_Conexao.Name = "Txt_Sg_Tipo_Fase_Conexao"
        Txt_Sg_Tipo_Fase_Conexao.Size = New Size(43, 23)
        Txt_Sg_Tipo_Fase_Conexao.TabIndex = 48
        Txt_Sg_Tipo_Fase_Conexao.TabStop = False
        Txt_Sg_Tipo_Fase_Conexao.TextAlign = HorizontalAlignment.Center
        Lbl_Tipo_Fase_Conexao.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Lbl_Tipo_Fase_Conexao.AutoSize = True
        Lbl_Tipo_Fase_Conexao.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Fase_Conexao.Location = New Point(7, 126)
        Lbl_Tipo_Fase_Conexao.Name = "Lbl_Tipo_Fase_Conexao"
        Lbl_Tipo_Fase_Conexao.Size = New Size(83, 15)
        Lbl_Tipo_Fase_Conexao.TabIndex = 40
        Lbl_Tipo_Fase_Conexao.Text = "Fase Conexão:"
        Lbl_Tipo_Fase_Conexao.TextAlign = ContentAlignment.TopRight
        Txt_Ds_Tipo_Fase_Conexao.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Tipo_Fase_Conexao.BackColor = SystemColors.Control
        Txt_Ds_Tipo_Fase_Conexao.Enabled = False
        Txt_Ds_Tipo_Fase_Conexao.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Fase_Conexao.Location = New Point(429, 123)
        Txt_Ds_Tipo_Fase_Conexao.MaxLength = 255
        Txt_Ds_Tipo_Fase_Conexao.Name = "Txt_Ds_Tipo_Fase_Conexao"
        Txt_Ds_Tipo_Fase_Conexao.Size = New Size(507, 23)
        Txt_Ds_Tipo_Fase_Conexao.TabIndex = 49
        Txt_Ds_Tipo_Fase_Conexao.TabStop = False
        Txt_Id_Tipo_Fase_Conexao.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Fase_Conexao.Location = New Point(104, 123)
        Txt_Id_Tipo_Fase_Conexao.MaxLength = 20
        Txt_Id_Tipo_Fase_Conexao.Name = "Txt_Id_Tipo_Fase_Conexao"
        Txt_Id_Tipo_Fase_Conexao.Size = New Size(130, 23)
        Txt_Id_Tipo_Fase_Conexao.TabIndex = 41
        Txt_Id_Tipo_Fase_Conexao.Text = "0"
        Txt_Id_Tipo_Fase_Conexao.TextAlign = HorizontalAlignment.Right
        Txt_Vl_Tipo_Tensao.BackColor = SystemColors.Control
        Txt_Vl_Tipo_Tensao.Enabled = False
        Txt_Vl_Tipo_Tensao.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Vl_Tipo_Tensao.Location = New Point(380, 94)
        Txt_Vl_Tipo_Tensao.MaxLength = 18
        Txt_Vl_Tipo_Tensao.Name = "Txt_Vl_Tipo_Tensao"
        Txt_Vl_Tipo_Tensao.Size = New Size(101, 23)
        Txt_Vl_Tipo_Tensao.TabIndex = 38
        Txt_Vl_Tipo_Tensao.Text = "0,00"
        Txt_Vl_Tipo_Tensao.TextAlign = HorizontalAlignment.Right
        Lbl_Tipo_Tensao.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Lbl_Tipo_Tensao.AutoSize = True
        Lbl_Tipo_Tensao.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Tensao.Location = New Point(7, 97)
        Lbl_Tipo_Tensao.Name = "Lbl_Tipo_Tensao"
        Lbl_Tipo_Tensao.Size = New Size(46, 15)
        Lbl_Tipo_Tensao.TabIndex = 30
        Lbl_Tipo_Tensao.Text = "Tensão:"
        Lbl_Tipo_Tensao.TextAlign = ContentAlignment.TopRight
        Txt_Id_Tipo_Tensao.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Tensao.Location = New Point(104, 94)
        Txt_Id_Tipo_Tensao.MaxLength = 20
        Txt_Id_Tipo_Tensao.Name = "Txt_Id_Tipo_Tensao"
        Txt_Id_Tipo_Tensao.Size = New Size(130, 23)
        Txt_Id_Tipo_Tensao.TabIndex = 31
        Txt_Id_Tipo_Tensao.Text = "0"
        Txt_Id_Tipo_Tensao.TextAlign = HorizontalAlignment.Right
        Txt_Ds_Tipo_Tensao.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Tipo_Tensao.BackColor = SystemColors.Control
        Txt_Ds_Tipo_Tensao.Enabled = False
        Txt_Ds_Tipo_Tensao.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Tensao.Location = New Point(487, 94)
        Txt_Ds_Tipo_Tensao.MaxLength = 255
        Txt_Ds_Tipo_Tensao.Name = "Txt_Ds_Tipo_Tensao"
        Txt_Ds_Tipo_Tensao.Size = New Size(449, 23)
        Txt_Ds_Tipo_Tensao.TabIndex = 39
        Txt_Vl_Tipo_Potencia_Reativa.BackColor = SystemColors.Control
        Txt_Vl_Tipo_Potencia_Reativa.Enabled = False
        Txt_Vl_Tipo_Potencia_Reativa.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Vl_Tipo_Potencia_Reativa.Location = New Point(380, 65)
        Txt_Vl_Tipo_Potencia_Reativa.MaxLength = 20
        Txt_Vl_Tipo_Potencia_Reativa.Name = "Txt_Vl_Tipo_Potencia_Reativa"
        Txt_Vl_Tipo_Potencia_Reativa.Size = New Size(101, 23)
        Txt_Vl_Tipo_Potencia_Reativa.TabIndex = 28
        Txt_Vl_Tipo_Potencia_Reativa.TabStop = False
        Txt_Vl_Tipo_Potencia_Reativa.Text = "0,00"
        Txt_Vl_Tipo_Potencia_Reativa.TextAlign = HorizontalAlignment.Right
        Lbl_Tipo_Potencia_Reativa.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Lbl_Tipo_Potencia_Reativa.AutoSize = True
        Lbl_Tipo_Potencia_Reativa.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Potencia_Reativa.Location = New Point(7, 69)
        Lbl_Tipo_Potencia_Reativa.Name = "Lbl_Tipo_Potencia_Reativa"
        Lbl_Tipo_Potencia_Reativa.Size = New Size(72, 15)
        Lbl_Tipo_Potencia_Reativa.TabIndex = 20
        Lbl_Tipo_Potencia_Reativa.Text = "Pot. Reativa:"
        Lbl_Tipo_Potencia_Reativa.TextAlign = ContentAlignment.TopRight
        Txt_Ds_Tipo_Potencia_Reativa.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Tipo_Potencia_Reativa.BackColor = SystemColors.Control
        Txt_Ds_Tipo_Potencia_Reativa.Enabled = False
        Txt_Ds_Tipo_Potencia_Reativa.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Potencia_Reativa.Location = New Point(487, 65)
        Txt_Ds_Tipo_Potencia_Reativa.MaxLength = 255
        Txt_Ds_Tipo_Potencia_Reativa.Name = "Txt_Ds_Tipo_Potencia_Reativa"
        Txt_Ds_Tipo_Potencia_Reativa.Size = New Size(449, 23)
        Txt_Ds_Tipo_Potencia_Reativa.TabIndex = 29
        Txt_Ds_Tipo_Potencia_Reativa.TabStop = False
        Txt_Id_Tipo_Potencia_Reativa.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Potencia_Reativa.Location = New Point(104, 65)
        Txt_Id_Tipo_Potencia_Reativa.MaxLength = 20
        Txt_Id_Tipo_Potencia_Reativa.Name = "Txt_Id_Tipo_Potencia_Reativa"
        Txt_Id_Tipo_Potencia_Reativa.Size = New Size(130, 23)
        Txt_Id_Tipo_Potencia_Reativa.TabIndex = 21
        Txt_Id_Tipo_Potencia_Reativa.Text = "0"
        Txt_Id_Tipo_Potencia_Reativa.TextAlign = HorizontalAlignment.Right
        Txt_Sg_Tipo_Capacidade_Elo_Fusivel.BackColor = SystemColors.Control
        Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Enabled = False
        Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Location = New Point(380, 36)
        Txt_Sg_Tipo_Capacidade_Elo_Fusivel.MaxLength = 5
        Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Name = "Txt_Sg_Tipo_Capacidade_Elo_Fusivel"
        Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Size = New Size(61, 23)
        Txt_Sg_Tipo_Capacidade_Elo_Fusivel.TabIndex = 18
        Txt_Sg_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Txt_Sg_Tipo_Capacidade_Elo_Fusivel.TextAlign = HorizontalAlignment.Center
        Lbl_Tipo_Capacidade_Elo_Fusivel.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Lbl_Tipo_Capacidade_Elo_Fusivel.AutoSize = True
        Lbl_Tipo_Capacidade_Elo_Fusivel.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Capacidade_Elo_Fusivel.Location = New Point(7, 40)
        Lbl_Tipo_Capacidade_Elo_Fusivel.Name = "Lbl_Tipo_Capacidade_Elo_Fusivel"
        Lbl_Tipo_Capacidade_Elo_Fusivel.Size = New Size(65, 15)
        Lbl_Tipo_Capacidade_Elo_Fusivel.TabIndex = 10
        Lbl_Tipo_Capacidade_Elo_Fusivel.Text = "Elo Fusível:"
        Lbl_Tipo_Capacidade_Elo_Fusivel.TextAlign = ContentAlignment.TopRight
        Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Tipo_Capacidade_Elo_Fusivel.BackColor = SystemColors.Control
        Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Enabled = False
        Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Location = New Point(447, 36)
        Txt_Ds_Tipo_Capacidade_Elo_Fusivel.MaxLength = 255
        Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Name = "Txt_Ds_Tipo_Capacidade_Elo_Fusivel"
        Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Size = New Size(489, 23)
        Txt_Ds_Tipo_Capacidade_Elo_Fusivel.TabIndex = 19
        Txt_Ds_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Txt_Id_Tipo_Capacidade_Elo_Fusivel.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Capacidade_Elo_Fusivel.Location = New Point(104, 36)
        Txt_Id_Tipo_Capacidade_Elo_Fusivel.MaxLength = 20
        Txt_Id_Tipo_Capacidade_Elo_Fusivel.Name = "Txt_Id_Tipo_Capacidade_Elo_Fusivel"
        Txt_Id_Tipo_Capacidade_Elo_Fusivel.Size = New Size(130, 23)
        Txt_Id_Tipo_Capacidade_Elo_Fusivel.TabIndex = 11
        Txt_Id_Tipo_Capacidade_Elo_Fusivel.Text = "0"
        Txt_Id_Tipo_Capacidade_Elo_Fusivel.TextAlign = HorizontalAlignment.Right
        Txt_Vl_Tipo_Classe_Tensao.BackColor = SystemColors.Control
        Txt_Vl_Tipo_Classe_Tensao.Enabled = False
        Txt_Vl_Tipo_Classe_Tensao.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Vl_Tipo_Classe_Tensao.Location = New Point(380, 7)
        Txt_Vl_Tipo_Classe_Tensao.MaxLength = 18
        Txt_Vl_Tipo_Classe_Tensao.Name = "Txt_Vl_Tipo_Classe_Tensao"
        Txt_Vl_Tipo_Classe_Tensao.Size = New Size(101, 23)
        Txt_Vl_Tipo_Classe_Tensao.TabIndex = 8
        Txt_Vl_Tipo_Classe_Tensao.TabStop = False
        Txt_Vl_Tipo_Classe_Tensao.Text = "0,00"
        Txt_Vl_Tipo_Classe_Tensao.TextAlign = HorizontalAlignment.Right
        Lbl_Tipo_Classe_Tensao.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Lbl_Tipo_Classe_Tensao.AutoSize = True
        Lbl_Tipo_Classe_Tensao.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Classe_Tensao.Location = New Point(7, 11)
        Lbl_Tipo_Classe_Tensao.Name = "Lbl_Tipo_Classe_Tensao"
        Lbl_Tipo_Classe_Tensao.Size = New Size(82, 15)
        Lbl_Tipo_Classe_Tensao.TabIndex = 0
        Lbl_Tipo_Classe_Tensao.Text = "Classe Tensão:"
        Lbl_Tipo_Classe_Tensao.TextAlign = ContentAlignment.TopRight
        Txt_Ds_Tipo_Classe_Tensao.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Txt_Ds_Tipo_Classe_Tensao.BackColor = SystemColors.Control
        Txt_Ds_Tipo_Classe_Tensao.Enabled = False
        Txt_Ds_Tipo_Classe_Tensao.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Classe_Tensao.Location = New Point(487, 7)
        Txt_Ds_Tipo_Classe_Tensao.MaxLength = 255
        Txt_Ds_Tipo_Classe_Tensao.Name = "Txt_Ds_Tipo_Classe_Tensao"
        Txt_Ds_Tipo_Classe_Tensao.Size = New Size(449, 23)
        Txt_Ds_Tipo_Classe_Tensao.TabIndex = 9
        Txt_Ds_Tipo_Classe_Tensao.TabStop = False
        Txt_Id_Tipo_Classe_Tensao.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Classe_Tensao.Location = New Point(104, 7)
        Txt_Id_Tipo_Classe_Tensao.MaxLength = 20
        Txt_Id_Tipo_Classe_Tensao.Name = "Txt_Id_Tipo_Classe_Tensao"
        Txt_Id_Tipo_Classe_Tensao.Size = New Size(130, 23)
        Txt_Id_Tipo_Classe_Tensao.TabIndex = 1
        Txt_Id_Tipo_Classe_Tensao.Text = "0"
        Txt_Id_Tipo_Classe_Tensao.TextAlign = HorizontalAlignment.Right
        Tcl_Dados_Tpg_Localizacao.BackColor = SystemColors.Control
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Lbl_Regiao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Lbl_Numero_Serie)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Lbl_Modelo)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Nr_Serie)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Id_Regiao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Sg_Regiao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Modelo)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Ds_Conjunto_Eletrico)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Sg_Conjunto_Eletrico)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Ds_Regiao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Sg_Fabricante)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Cadastro_Regiao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Sg_Alimentador)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Ult_Regiao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Ds_Fabricante)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Localiza_Regiao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Id_Conjunto_Eletrico)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Prox_Regiao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Lbl_Alimentador)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Ant_Regiao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Id_Fabricante)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Pri_Regiao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Ds_Alimentador)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Lbl_Fabricante)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Lbl_Conjunto_Eletrico)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Id_Alimentador)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Sg_Proprietario)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Ds_Proprietario)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Id_Proprietario)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Lbl_Proprietario)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Sg_Subestacao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Lbl_Subestacao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Ds_Subestacao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Id_Subestacao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Ds_Distribuidora)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Lbl_Distribuidora)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Sg_Distribuidora)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Txt_Id_Distribuidora)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Ult_Alimentador)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Pri_Alimentador)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Ult_Fabricante)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Prox_Alimentador)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Pri_Fabricante)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Ant_Alimentador)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Localiza_Conjunto_Eletrico)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Prox_Fabricante)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Ant_Fabricante)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Cadastro_Alimentador)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Ult_Conjunto_Eletrico)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Cadastro_Fabricante)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Pri_Conjunto_Eletrico)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Localiza_Fabricante)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Cadastro_Conjunto_Eletrico)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Prox_Conjunto_Eletrico)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Localiza_Alimentador)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Ant_Conjunto_Eletrico)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Ult_Proprietario)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Pri_Proprietario)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Prox_Proprietario)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Ant_Proprietario)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Cadastro_Proprietario)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Localiza_Proprietario)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Ult_Subestacao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Pri_Subestacao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Prox_Subestacao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Ant_Subestacao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Cadastro_Subestacao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Localiza_Subestacao)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Ult_Distribuidora)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Prox_Distribuidora)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Localiza_Distribuidora)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Cadastro_Distribuidora)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Ant_Distribuidora)
        Tcl_Dados_Tpg_Localizacao.Controls.Add(Btn_Reg_Pri_Distribuidora)
        Tcl_Dados_Tpg_Localizacao.Location = New Point(4, 24)
        Tcl_Dados_Tpg_Localizacao.Name = "Tcl_Dados_Tpg_Localizacao"
        Tcl_Dados_Tpg_Localizacao.Size = New Size(948, 240)
        Tcl_Dados_Tpg_Localizacao.TabIndex = 2
        Tcl_Dados_Tpg_Localizacao.Text = "Localização"
        Lbl_Regiao.AutoSize = True
        Lbl_Regiao.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Lbl_Regiao.Location = New Point(7, 155)
        Lbl_Regiao.Name = "Lbl_Regiao"
        Lbl_Regiao.Size = New Size(46, 15)
        Lbl_Regiao.TabIndex = 50
        Lbl_Regiao.Text = "Região:"
        Lbl_Regiao.TextAlign = ContentAlignment.TopRight
        Lbl_Numero_Serie.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Lbl_Numero_Serie.AutoSize = True
        Lbl_Numero_Serie.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Lbl_Numero_Serie.Location = New Point(448, 213)
        Lbl_Numero_Serie.Name = "Lbl_Numero_Serie"
        Lbl_Numero_Serie.Size = New Size(98, 15)
        Lbl_Numero_Serie.TabIndex = 72
        Lbl_Numero_Serie.Text = "Número de Série:"
        Lbl_Numero_Serie.TextAlign = ContentAlignment.TopRight
        Lbl_Modelo.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Lbl_Modelo.AutoSize = True
        Lbl_Modelo.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Lbl_Modelo.Location = New Point(7, 213)
        Lbl_Modelo.Name = "Lbl_Modelo"
        Lbl_Modelo.Size = New Size(51, 15)
        Lbl_Modelo.TabIndex = 70
        Lbl_Modelo.Text = "Modelo:"
        Lbl_Modelo.TextAlign = ContentAlignment.TopRight
        Txt_Nr_Serie.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
    End Sub

End Class
