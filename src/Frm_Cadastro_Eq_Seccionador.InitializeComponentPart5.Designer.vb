Partial Class Frm_Cadastro_Eq_Seccionador
    Inherits System.Windows.Forms.Form

    'NOTA: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Lbl_Dt_Movimentacao
        '
        Me.Lbl_Dt_Movimentacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Movimentacao.Location = New System.Drawing.Point(746, 130)
        Me.Lbl_Dt_Movimentacao.Name = "Lbl_Dt_Movimentacao"
        Me.Lbl_Dt_Movimentacao.Size = New System.Drawing.Size(90, 15)
        Me.Lbl_Dt_Movimentacao.TabIndex = 34
        Me.Lbl_Dt_Movimentacao.Text = "Movimentação:"
        Me.Lbl_Dt_Movimentacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Qt_Fases
        '
        Me.Lbl_Qt_Fases.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fases.AutoSize = True
        Me.Lbl_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Qt_Fases.Name = "Lbl_Qt_Fases"
        Me.Lbl_Qt_Fases.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Qt_Fases.TabIndex = 20
        Me.Lbl_Qt_Fases.Text = "Qtd.Fases:"
        Me.Lbl_Qt_Fases.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Movimentacao
        '
        Me.Dtp_Dt_Movimentacao.Enabled = False
        Me.Dtp_Dt_Movimentacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Movimentacao.Location = New System.Drawing.Point(842, 126)
        Me.Dtp_Dt_Movimentacao.Name = "Dtp_Dt_Movimentacao"
        Me.Dtp_Dt_Movimentacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Movimentacao.TabIndex = 35
        Me.Dtp_Dt_Movimentacao.TabStop = False
        '
        'Lbl_Dt_Inspencao
        '
        Me.Lbl_Dt_Inspencao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Inspencao.AutoSize = True
        Me.Lbl_Dt_Inspencao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Inspencao.Location = New System.Drawing.Point(746, 72)
        Me.Lbl_Dt_Inspencao.Name = "Lbl_Dt_Inspencao"
        Me.Lbl_Dt_Inspencao.Size = New System.Drawing.Size(64, 15)
        Me.Lbl_Dt_Inspencao.TabIndex = 30
        Me.Lbl_Dt_Inspencao.Text = "Inspenção:"
        Me.Lbl_Dt_Inspencao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Compra
        '
        Me.Dtp_Dt_Compra.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Compra.Location = New System.Drawing.Point(595, 68)
        Me.Dtp_Dt_Compra.Name = "Dtp_Dt_Compra"
        Me.Dtp_Dt_Compra.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Compra.TabIndex = 27
        '
        'Lbl_Dt_Compra
        '
        Me.Lbl_Dt_Compra.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Compra.AutoSize = True
        Me.Lbl_Dt_Compra.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Compra.Location = New System.Drawing.Point(522, 72)
        Me.Lbl_Dt_Compra.Name = "Lbl_Dt_Compra"
        Me.Lbl_Dt_Compra.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Dt_Compra.TabIndex = 26
        Me.Lbl_Dt_Compra.Text = "Compra:"
        Me.Lbl_Dt_Compra.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Instalacao
        '
        Me.Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Instalacao.Location = New System.Drawing.Point(380, 68)
        Me.Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
        Me.Dtp_Dt_Instalacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Instalacao.TabIndex = 23
        '
        'Lbl_Dt_Fabricacao
        '
        Me.Lbl_Dt_Fabricacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Fabricacao.AutoSize = True
        Me.Lbl_Dt_Fabricacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Fabricacao.Location = New System.Drawing.Point(522, 101)
        Me.Lbl_Dt_Fabricacao.Name = "Lbl_Dt_Fabricacao"
        Me.Lbl_Dt_Fabricacao.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_Dt_Fabricacao.TabIndex = 28
        Me.Lbl_Dt_Fabricacao.Text = "Fabricação:"
        Me.Lbl_Dt_Fabricacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Fabricacao
        '
        Me.Dtp_Dt_Fabricacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Fabricacao.Location = New System.Drawing.Point(595, 97)
        Me.Dtp_Dt_Fabricacao.Name = "Dtp_Dt_Fabricacao"
        Me.Dtp_Dt_Fabricacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Fabricacao.TabIndex = 29
        '
        'Dtp_Dt_Inspencao
        '
        Me.Dtp_Dt_Inspencao.Enabled = False
        Me.Dtp_Dt_Inspencao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Inspencao.Location = New System.Drawing.Point(842, 68)
        Me.Dtp_Dt_Inspencao.Name = "Dtp_Dt_Inspencao"
        Me.Dtp_Dt_Inspencao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Inspencao.TabIndex = 31
        '
        'Lbl_Dt_Instalacao
        '
        Me.Lbl_Dt_Instalacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao.AutoSize = True
        Me.Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao.Location = New System.Drawing.Point(311, 72)
        Me.Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
        Me.Lbl_Dt_Instalacao.Size = New System.Drawing.Size(63, 15)
        Me.Lbl_Dt_Instalacao.TabIndex = 22
        Me.Lbl_Dt_Instalacao.Text = "Instalação:"
        Me.Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Tipo_Fases_Polos
        '
        Me.Txt_Sg_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fases_Polos.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Tipo_Fases_Polos.MaxLength = 1
        Me.Txt_Sg_Tipo_Fases_Polos.Name = "Txt_Sg_Tipo_Fases_Polos"
        Me.Txt_Sg_Tipo_Fases_Polos.ReadOnly = True
        Me.Txt_Sg_Tipo_Fases_Polos.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Fases_Polos.TabIndex = 8
        Me.Txt_Sg_Tipo_Fases_Polos.TabStop = False
        Me.Txt_Sg_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Tipo_Fase_Conexao
        '
        Me.Txt_Id_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fase_Conexao.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Tipo_Fase_Conexao.MaxLength = 20
        Me.Txt_Id_Tipo_Fase_Conexao.Name = "Txt_Id_Tipo_Fase_Conexao"
        Me.Txt_Id_Tipo_Fase_Conexao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fase_Conexao.TabIndex = 11
        Me.Txt_Id_Tipo_Fase_Conexao.Text = "0"
        Me.Txt_Id_Tipo_Fase_Conexao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Fases_Polos
        '
        Me.Lbl_Tipo_Fases_Polos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Fases_Polos.AutoSize = True
        Me.Lbl_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Fases_Polos.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Tipo_Fases_Polos.Name = "Lbl_Tipo_Fases_Polos"
        Me.Lbl_Tipo_Fases_Polos.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Tipo_Fases_Polos.TabIndex = 0
        Me.Lbl_Tipo_Fases_Polos.Text = "Fases/Polos:"
        Me.Lbl_Tipo_Fases_Polos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Fases_Polos
        '
        Me.Txt_Ds_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fases_Polos.Location = New System.Drawing.Point(429, 7)
        Me.Txt_Ds_Tipo_Fases_Polos.MaxLength = 255
        Me.Txt_Ds_Tipo_Fases_Polos.Name = "Txt_Ds_Tipo_Fases_Polos"
        Me.Txt_Ds_Tipo_Fases_Polos.ReadOnly = True
        Me.Txt_Ds_Tipo_Fases_Polos.Size = New System.Drawing.Size(508, 23)
        Me.Txt_Ds_Tipo_Fases_Polos.TabIndex = 9
        Me.Txt_Ds_Tipo_Fases_Polos.TabStop = False
        '
        'Txt_Ds_Tipo_Fase_Conexao
        '
        Me.Txt_Ds_Tipo_Fase_Conexao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fase_Conexao.Location = New System.Drawing.Point(429, 36)
        Me.Txt_Ds_Tipo_Fase_Conexao.MaxLength = 255
        Me.Txt_Ds_Tipo_Fase_Conexao.Name = "Txt_Ds_Tipo_Fase_Conexao"
        Me.Txt_Ds_Tipo_Fase_Conexao.ReadOnly = True
        Me.Txt_Ds_Tipo_Fase_Conexao.Size = New System.Drawing.Size(508, 23)
        Me.Txt_Ds_Tipo_Fase_Conexao.TabIndex = 19
        Me.Txt_Ds_Tipo_Fase_Conexao.TabStop = False
        '
        'Lbl_Tipo_Fase_Conexao
        '
        Me.Lbl_Tipo_Fase_Conexao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Fase_Conexao.AutoSize = True
        Me.Lbl_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Fase_Conexao.Location = New System.Drawing.Point(7, 39)
        Me.Lbl_Tipo_Fase_Conexao.Name = "Lbl_Tipo_Fase_Conexao"
        Me.Lbl_Tipo_Fase_Conexao.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_Tipo_Fase_Conexao.TabIndex = 10
        Me.Lbl_Tipo_Fase_Conexao.Text = "Fase Conexão:"
        Me.Lbl_Tipo_Fase_Conexao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Fases_Polos
        '
        Me.Txt_Id_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fases_Polos.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Tipo_Fases_Polos.MaxLength = 20
        Me.Txt_Id_Tipo_Fases_Polos.Name = "Txt_Id_Tipo_Fases_Polos"
        Me.Txt_Id_Tipo_Fases_Polos.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fases_Polos.TabIndex = 1
        Me.Txt_Id_Tipo_Fases_Polos.Text = "0"
        Me.Txt_Id_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Fase_Conexao
        '
        Me.Txt_Sg_Tipo_Fase_Conexao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fase_Conexao.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Tipo_Fase_Conexao.MaxLength = 4
        Me.Txt_Sg_Tipo_Fase_Conexao.Name = "Txt_Sg_Tipo_Fase_Conexao"
        Me.Txt_Sg_Tipo_Fase_Conexao.ReadOnly = True
        Me.Txt_Sg_Tipo_Fase_Conexao.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Fase_Conexao.TabIndex = 18
        Me.Txt_Sg_Tipo_Fase_Conexao.TabStop = False
        Me.Txt_Sg_Tipo_Fase_Conexao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tcl_Dados_Tpg_Outros
        '
        Me.Tcl_Dados_Tpg_Outros.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Tempo_Religamento)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tempo_Religamento)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Capacidade_Interrupcao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Posicao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Posicao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Capacidade_Interrupcao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Posicao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Situacao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Capacidade_Interrupcao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Posicao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Situacao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Capacidade_Interrupcao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Posicao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Situacao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Capacidade_Interrupcao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Situacao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Posicao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Posicao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_Tipo_Capacidade_Interrupcao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Posicao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Posicao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Situacao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Capacidade_Interrupcao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Posicao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Situacao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Capacidade_Interrupcao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Situacao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Situacao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Capacidade_Interrupcao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Situacao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Situacao_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Capacidade_Interrupcao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Outros.Name = "Tcl_Dados_Tpg_Outros"
        Me.Tcl_Dados_Tpg_Outros.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Outros.Size = New System.Drawing.Size(948, 243)
        Me.Tcl_Dados_Tpg_Outros.TabIndex = 1
        Me.Tcl_Dados_Tpg_Outros.Text = "Outros"
        '
        'Lbl_Tempo_Religamento
        '
        Me.Lbl_Tempo_Religamento.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tempo_Religamento.AutoSize = True
        Me.Lbl_Tempo_Religamento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tempo_Religamento.Location = New System.Drawing.Point(7, 156)
        Me.Lbl_Tempo_Religamento.Name = "Lbl_Tempo_Religamento"
        Me.Lbl_Tempo_Religamento.Size = New System.Drawing.Size(78, 15)
        Me.Lbl_Tempo_Religamento.TabIndex = 50
        Me.Lbl_Tempo_Religamento.Text = "Tempo Relig.:"
        Me.Lbl_Tempo_Religamento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Posicao_Eq_Seccionador
        '
        Me.Txt_Sg_Posicao_Eq_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Posicao_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Posicao_Eq_Seccionador.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Posicao_Eq_Seccionador.MaxLength = 20
        Me.Txt_Sg_Posicao_Eq_Seccionador.Name = "Txt_Sg_Posicao_Eq_Seccionador"
        Me.Txt_Sg_Posicao_Eq_Seccionador.ReadOnly = True
        Me.Txt_Sg_Posicao_Eq_Seccionador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Posicao_Eq_Seccionador.TabIndex = 18
        Me.Txt_Sg_Posicao_Eq_Seccionador.TabStop = False
        Me.Txt_Sg_Posicao_Eq_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Posicao_Eq_Seccionador
        '
        Me.Lbl_Posicao_Eq_Seccionador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Posicao_Eq_Seccionador.AutoSize = True
        Me.Lbl_Posicao_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao_Eq_Seccionador.Location = New System.Drawing.Point(7, 40)
        Me.Lbl_Posicao_Eq_Seccionador.Name = "Lbl_Posicao_Eq_Seccionador"
        Me.Lbl_Posicao_Eq_Seccionador.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao_Eq_Seccionador.TabIndex = 10
        Me.Lbl_Posicao_Eq_Seccionador.Text = "Posição:"
        Me.Lbl_Posicao_Eq_Seccionador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Situacao_Eq_Seccionador
        '
        Me.Txt_Id_Situacao_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Eq_Seccionador.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Situacao_Eq_Seccionador.MaxLength = 20
        Me.Txt_Id_Situacao_Eq_Seccionador.Name = "Txt_Id_Situacao_Eq_Seccionador"
        Me.Txt_Id_Situacao_Eq_Seccionador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Eq_Seccionador.TabIndex = 1
        Me.Txt_Id_Situacao_Eq_Seccionador.Text = "0"
        Me.Txt_Id_Situacao_Eq_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Posicao_Eq_Seccionador
        '
        Me.Txt_Ds_Posicao_Eq_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Posicao_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Posicao_Eq_Seccionador.Location = New System.Drawing.Point(487, 36)
        Me.Txt_Ds_Posicao_Eq_Seccionador.MaxLength = 255
        Me.Txt_Ds_Posicao_Eq_Seccionador.Name = "Txt_Ds_Posicao_Eq_Seccionador"
        Me.Txt_Ds_Posicao_Eq_Seccionador.ReadOnly = True
        Me.Txt_Ds_Posicao_Eq_Seccionador.Size = New System.Drawing.Size(449, 23)
        Me.Txt_Ds_Posicao_Eq_Seccionador.TabIndex = 19
        Me.Txt_Ds_Posicao_Eq_Seccionador.TabStop = False
        '
        'Txt_Ds_Situacao_Eq_Seccionador
        '
        Me.Txt_Ds_Situacao_Eq_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Eq_Seccionador.Location = New System.Drawing.Point(487, 7)
        Me.Txt_Ds_Situacao_Eq_Seccionador.MaxLength = 255
        Me.Txt_Ds_Situacao_Eq_Seccionador.Name = "Txt_Ds_Situacao_Eq_Seccionador"
        Me.Txt_Ds_Situacao_Eq_Seccionador.ReadOnly = True
        Me.Txt_Ds_Situacao_Eq_Seccionador.Size = New System.Drawing.Size(449, 23)
        Me.Txt_Ds_Situacao_Eq_Seccionador.TabIndex = 9
        Me.Txt_Ds_Situacao_Eq_Seccionador.TabStop = False
        '
        'Txt_Id_Posicao_Eq_Seccionador
        '
        Me.Txt_Id_Posicao_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Posicao_Eq_Seccionador.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Posicao_Eq_Seccionador.MaxLength = 20
        Me.Txt_Id_Posicao_Eq_Seccionador.Name = "Txt_Id_Posicao_Eq_Seccionador"
        Me.Txt_Id_Posicao_Eq_Seccionador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Posicao_Eq_Seccionador.TabIndex = 11
        Me.Txt_Id_Posicao_Eq_Seccionador.Text = "0"
        Me.Txt_Id_Posicao_Eq_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Situacao_Eq_Seccionador
        '
        Me.Lbl_Situacao_Eq_Seccionador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Situacao_Eq_Seccionador.AutoSize = True
        Me.Lbl_Situacao_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Eq_Seccionador.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Situacao_Eq_Seccionador.Name = "Lbl_Situacao_Eq_Seccionador"
        Me.Lbl_Situacao_Eq_Seccionador.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Eq_Seccionador.TabIndex = 0
        Me.Lbl_Situacao_Eq_Seccionador.Text = "Situação:"
        Me.Lbl_Situacao_Eq_Seccionador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Situacao_Eq_Seccionador
        '
        Me.Txt_Sg_Situacao_Eq_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Eq_Seccionador.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Situacao_Eq_Seccionador.MaxLength = 20
        Me.Txt_Sg_Situacao_Eq_Seccionador.Name = "Txt_Sg_Situacao_Eq_Seccionador"
        Me.Txt_Sg_Situacao_Eq_Seccionador.ReadOnly = True
        Me.Txt_Sg_Situacao_Eq_Seccionador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Situacao_Eq_Seccionador.TabIndex = 8
        Me.Txt_Sg_Situacao_Eq_Seccionador.TabStop = False
        Me.Txt_Sg_Situacao_Eq_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Vl_Tipo_Capacidade_Interrupcao
        '
        Me.Txt_Vl_Tipo_Capacidade_Interrupcao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Capacidade_Interrupcao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Capacidade_Interrupcao.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Vl_Tipo_Capacidade_Interrupcao.MaxLength = 20
        Me.Txt_Vl_Tipo_Capacidade_Interrupcao.Name = "Txt_Vl_Tipo_Capacidade_Interrupcao"
        Me.Txt_Vl_Tipo_Capacidade_Interrupcao.ReadOnly = True
        Me.Txt_Vl_Tipo_Capacidade_Interrupcao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Capacidade_Interrupcao.TabIndex = 48
        Me.Txt_Vl_Tipo_Capacidade_Interrupcao.TabStop = False
        Me.Txt_Vl_Tipo_Capacidade_Interrupcao.Text = "0,00"
        Me.Txt_Vl_Tipo_Capacidade_Interrupcao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Capacidade_Interrupcao
        '
        Me.Txt_Ds_Tipo_Capacidade_Interrupcao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Capacidade_Interrupcao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Capacidade_Interrupcao.Location = New System.Drawing.Point(487, 123)
        Me.Txt_Ds_Tipo_Capacidade_Interrupcao.MaxLength = 255
        Me.Txt_Ds_Tipo_Capacidade_Interrupcao.Name = "Txt_Ds_Tipo_Capacidade_Interrupcao"
        Me.Txt_Ds_Tipo_Capacidade_Interrupcao.ReadOnly = True
        Me.Txt_Ds_Tipo_Capacidade_Interrupcao.Size = New System.Drawing.Size(449, 23)
        Me.Txt_Ds_Tipo_Capacidade_Interrupcao.TabIndex = 49
        Me.Txt_Ds_Tipo_Capacidade_Interrupcao.TabStop = False
        '
        'Txt_Id_Tipo_Capacidade_Interrupcao
        '
        Me.Txt_Id_Tipo_Capacidade_Interrupcao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Capacidade_Interrupcao.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Tipo_Capacidade_Interrupcao.MaxLength = 20
        Me.Txt_Id_Tipo_Capacidade_Interrupcao.Name = "Txt_Id_Tipo_Capacidade_Interrupcao"
        Me.Txt_Id_Tipo_Capacidade_Interrupcao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Capacidade_Interrupcao.TabIndex = 41
        Me.Txt_Id_Tipo_Capacidade_Interrupcao.Text = "0"
        Me.Txt_Id_Tipo_Capacidade_Interrupcao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Tipo_Meio_Isolante
        '
        Me.Txt_Id_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Meio_Isolante.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Tipo_Meio_Isolante.MaxLength = 20
        Me.Txt_Id_Tipo_Meio_Isolante.Name = "Txt_Id_Tipo_Meio_Isolante"
        Me.Txt_Id_Tipo_Meio_Isolante.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Meio_Isolante.TabIndex = 21
        Me.Txt_Id_Tipo_Meio_Isolante.Text = "0"
        Me.Txt_Id_Tipo_Meio_Isolante.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.MaxLength = 5
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Name = "Txt_Sg_Tipo_Capacidade_Elo_Fusivel"
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.ReadOnly = True
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(61, 23)
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.TabIndex = 38
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.MaxLength = 20
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.Name = "Txt_Id_Tipo_Capacidade_Elo_Fusivel"
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.TabIndex = 31
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.Text = "0"
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Capacidade_Interrupcao
        '
        Me.Lbl_Tipo_Capacidade_Interrupcao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Capacidade_Interrupcao.AutoSize = True
        Me.Lbl_Tipo_Capacidade_Interrupcao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Capacidade_Interrupcao.Location = New System.Drawing.Point(7, 127)
        Me.Lbl_Tipo_Capacidade_Interrupcao.Name = "Lbl_Tipo_Capacidade_Interrupcao"
        Me.Lbl_Tipo_Capacidade_Interrupcao.Size = New System.Drawing.Size(95, 15)
        Me.Lbl_Tipo_Capacidade_Interrupcao.TabIndex = 40
        Me.Lbl_Tipo_Capacidade_Interrupcao.Text = "Cap.Interrupção:"
        Me.Lbl_Tipo_Capacidade_Interrupcao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Tipo_Meio_Isolante
        '
        Me.Txt_Sg_Tipo_Meio_Isolante.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Meio_Isolante.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Tipo_Meio_Isolante.MaxLength = 2
        Me.Txt_Sg_Tipo_Meio_Isolante.Name = "Txt_Sg_Tipo_Meio_Isolante"
        Me.Txt_Sg_Tipo_Meio_Isolante.ReadOnly = True
        Me.Txt_Sg_Tipo_Meio_Isolante.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Tipo_Meio_Isolante.TabIndex = 28
        Me.Txt_Sg_Tipo_Meio_Isolante.TabStop = False
        Me.Txt_Sg_Tipo_Meio_Isolante.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.AutoSize = True
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(7, 98)
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.Name = "Lbl_Tipo_Capacidade_Elo_Fusivel"
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(65, 15)
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.TabIndex = 30
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.Text = "Elo Fusível:"
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Meio_Isolante
        '
        Me.Txt_Ds_Tipo_Meio_Isolante.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Meio_Isolante.Location = New System.Drawing.Point(419, 65)
        Me.Txt_Ds_Tipo_Meio_Isolante.MaxLength = 255
        Me.Txt_Ds_Tipo_Meio_Isolante.Name = "Txt_Ds_Tipo_Meio_Isolante"
        Me.Txt_Ds_Tipo_Meio_Isolante.ReadOnly = True
        Me.Txt_Ds_Tipo_Meio_Isolante.Size = New System.Drawing.Size(517, 23)
        Me.Txt_Ds_Tipo_Meio_Isolante.TabIndex = 29
        Me.Txt_Ds_Tipo_Meio_Isolante.TabStop = False
        '
        'Txt_Ds_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(447, 94)
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.MaxLength = 255
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Name = "Txt_Ds_Tipo_Capacidade_Elo_Fusivel"
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.ReadOnly = True
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(489, 23)
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.TabIndex = 39
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        '
        'Lbl_Tipo_Meio_Isolante
        '
        Me.Lbl_Tipo_Meio_Isolante.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Meio_Isolante.AutoSize = True
        Me.Lbl_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Meio_Isolante.Location = New System.Drawing.Point(7, 69)
        Me.Lbl_Tipo_Meio_Isolante.Name = "Lbl_Tipo_Meio_Isolante"
        Me.Lbl_Tipo_Meio_Isolante.Size = New System.Drawing.Size(81, 15)
        Me.Lbl_Tipo_Meio_Isolante.TabIndex = 20
        Me.Lbl_Tipo_Meio_Isolante.Text = "Meio Isolante:"
        Me.Lbl_Tipo_Meio_Isolante.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados_Tpg_Localizacao
        '
        Me.Tcl_Dados_Tpg_Localizacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Numero_Serie)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Modelo)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Nr_Serie)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Modelo)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Localizacao.Name = "Tcl_Dados_Tpg_Localizacao"
        Me.Tcl_Dados_Tpg_Localizacao.Size = New System.Drawing.Size(948, 243)
        Me.Tcl_Dados_Tpg_Localizacao.TabIndex = 2
        Me.Tcl_Dados_Tpg_Localizacao.Text = "Localização"
        '
        'Lbl_Regiao
        '
        Me.Lbl_Regiao.AutoSize = True
        Me.Lbl_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao.Location = New System.Drawing.Point(7, 155)
        Me.Lbl_Regiao.Name = "Lbl_Regiao"
        Me.Lbl_Regiao.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao.TabIndex = 50
        Me.Lbl_Regiao.Text = "Região:"
        Me.Lbl_Regiao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Numero_Serie
        '
        Me.Lbl_Numero_Serie.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Numero_Serie.AutoSize = True
        Me.Lbl_Numero_Serie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Numero_Serie.Location = New System.Drawing.Point(448, 214)
        Me.Lbl_Numero_Serie.Name = "Lbl_Numero_Serie"
        Me.Lbl_Numero_Serie.Size = New System.Drawing.Size(98, 15)
        Me.Lbl_Numero_Serie.TabIndex = 72
        Me.Lbl_Numero_Serie.Text = "Número de Série:"
        Me.Lbl_Numero_Serie.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Regiao
        '
        Me.Txt_Id_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Regiao.MaxLength = 20
        Me.Txt_Id_Regiao.Name = "Txt_Id_Regiao"
        Me.Txt_Id_Regiao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao.TabIndex = 51
        Me.Txt_Id_Regiao.Text = "0"
        Me.Txt_Id_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Regiao
        '
        Me.Txt_Sg_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Sg_Regiao.MaxLength = 2
        Me.Txt_Sg_Regiao.Name = "Txt_Sg_Regiao"
        Me.Txt_Sg_Regiao.ReadOnly = True
        Me.Txt_Sg_Regiao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Regiao.TabIndex = 58
        Me.Txt_Sg_Regiao.TabStop = False
        Me.Txt_Sg_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Modelo
        '
        Me.Lbl_Modelo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Modelo.AutoSize = True
        Me.Lbl_Modelo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Modelo.Location = New System.Drawing.Point(7, 214)
        Me.Lbl_Modelo.Name = "Lbl_Modelo"
        Me.Lbl_Modelo.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Modelo.TabIndex = 70
        Me.Lbl_Modelo.Text = "Modelo:"
        Me.Lbl_Modelo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Regiao
        '
        Me.Txt_Ds_Regiao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao.Location = New System.Drawing.Point(419, 152)
        Me.Txt_Ds_Regiao.MaxLength = 255
        Me.Txt_Ds_Regiao.Name = "Txt_Ds_Regiao"
        Me.Txt_Ds_Regiao.ReadOnly = True
        Me.Txt_Ds_Regiao.Size = New System.Drawing.Size(519, 23)
        Me.Txt_Ds_Regiao.TabIndex = 59
        Me.Txt_Ds_Regiao.TabStop = False
        '
        'Txt_Nr_Serie
        '
        Me.Txt_Nr_Serie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nr_Serie.Location = New System.Drawing.Point(552, 210)
        Me.Txt_Nr_Serie.MaxLength = 255
        Me.Txt_Nr_Serie.Name = "Txt_Nr_Serie"
        Me.Txt_Nr_Serie.Size = New System.Drawing.Size(383, 23)
        Me.Txt_Nr_Serie.TabIndex = 73
        '
        'Txt_Modelo
        '
        Me.Txt_Modelo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Modelo.Location = New System.Drawing.Point(104, 210)
        Me.Txt_Modelo.MaxLength = 255
        Me.Txt_Modelo.Name = "Txt_Modelo"
        Me.Txt_Modelo.Size = New System.Drawing.Size(341, 23)
        Me.Txt_Modelo.TabIndex = 71
        '
        'Txt_Ds_Conjunto_Eletrico
        '
        Me.Txt_Ds_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Conjunto_Eletrico.Location = New System.Drawing.Point(487, 36)
        Me.Txt_Ds_Conjunto_Eletrico.MaxLength = 255
        Me.Txt_Ds_Conjunto_Eletrico.Name = "Txt_Ds_Conjunto_Eletrico"
        Me.Txt_Ds_Conjunto_Eletrico.ReadOnly = True
        Me.Txt_Ds_Conjunto_Eletrico.Size = New System.Drawing.Size(448, 23)
        Me.Txt_Ds_Conjunto_Eletrico.TabIndex = 19
        Me.Txt_Ds_Conjunto_Eletrico.TabStop = False
        '
        'Txt_Sg_Conjunto_Eletrico
        '
        Me.Txt_Sg_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Conjunto_Eletrico.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Sg_Conjunto_Eletrico.Name = "Txt_Sg_Conjunto_Eletrico"
        Me.Txt_Sg_Conjunto_Eletrico.ReadOnly = True
        Me.Txt_Sg_Conjunto_Eletrico.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Conjunto_Eletrico.TabIndex = 18
        Me.Txt_Sg_Conjunto_Eletrico.TabStop = False
        Me.Txt_Sg_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sg_Fabricante
        '
        Me.Txt_Sg_Fabricante.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Fabricante.Location = New System.Drawing.Point(380, 181)
        Me.Txt_Sg_Fabricante.MaxLength = 4
        Me.Txt_Sg_Fabricante.Name = "Txt_Sg_Fabricante"
        Me.Txt_Sg_Fabricante.ReadOnly = True
        Me.Txt_Sg_Fabricante.Size = New System.Drawing.Size(65, 23)
        Me.Txt_Sg_Fabricante.TabIndex = 68
        Me.Txt_Sg_Fabricante.TabStop = False
        Me.Txt_Sg_Fabricante.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sg_Alimentador
        '
        Me.Txt_Sg_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Alimentador.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Sg_Alimentador.MaxLength = 20
        Me.Txt_Sg_Alimentador.Name = "Txt_Sg_Alimentador"
        Me.Txt_Sg_Alimentador.ReadOnly = True
        Me.Txt_Sg_Alimentador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Alimentador.TabIndex = 38
        Me.Txt_Sg_Alimentador.TabStop = False
        Me.Txt_Sg_Alimentador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Fabricante
        '
        Me.Txt_Ds_Fabricante.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Fabricante.Location = New System.Drawing.Point(451, 181)
        Me.Txt_Ds_Fabricante.MaxLength = 255
        Me.Txt_Ds_Fabricante.Name = "Txt_Ds_Fabricante"
        Me.Txt_Ds_Fabricante.ReadOnly = True
        Me.Txt_Ds_Fabricante.Size = New System.Drawing.Size(484, 23)
        Me.Txt_Ds_Fabricante.TabIndex = 69
        Me.Txt_Ds_Fabricante.TabStop = False
    End Sub

End Class
