Partial Class Frm_Cadastro_Un_Compensador_Reativo
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'Txt_Sg_Tipo_Unidade
        '
        Me.Txt_Sg_Tipo_Unidade.Name = "Txt_Sg_Tipo_Unidade"
        Me.Txt_Sg_Tipo_Unidade.ReadOnly = True
        Me.Txt_Sg_Tipo_Unidade.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Unidade.TabIndex = 28
        Me.Txt_Sg_Tipo_Unidade.TabStop = False
        Me.Txt_Sg_Tipo_Unidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Unidade
        '
        Me.Lbl_Tipo_Unidade.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Unidade.AutoSize = True
        Me.Lbl_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Unidade.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Tipo_Unidade.Name = "Lbl_Tipo_Unidade"
        Me.Lbl_Tipo_Unidade.Size = New System.Drawing.Size(80, 15)
        Me.Lbl_Tipo_Unidade.TabIndex = 20
        Me.Lbl_Tipo_Unidade.Text = "Tipo Unidade:"
        Me.Lbl_Tipo_Unidade.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Unidade
        '
        Me.Txt_Ds_Tipo_Unidade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Unidade.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Unidade.Location = New System.Drawing.Point(487, 65)
        Me.Txt_Ds_Tipo_Unidade.MaxLength = 255
        Me.Txt_Ds_Tipo_Unidade.Name = "Txt_Ds_Tipo_Unidade"
        Me.Txt_Ds_Tipo_Unidade.ReadOnly = True
        Me.Txt_Ds_Tipo_Unidade.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Tipo_Unidade.TabIndex = 29
        Me.Txt_Ds_Tipo_Unidade.TabStop = False
        '
        'Txt_Id_Tipo_Unidade
        '
        Me.Txt_Id_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Unidade.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Tipo_Unidade.MaxLength = 20
        Me.Txt_Id_Tipo_Unidade.Name = "Txt_Id_Tipo_Unidade"
        Me.Txt_Id_Tipo_Unidade.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Unidade.TabIndex = 21
        Me.Txt_Id_Tipo_Unidade.Text = "0"
        Me.Txt_Id_Tipo_Unidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Grupo_Tensao
        '
        Me.Txt_Sg_Tipo_Grupo_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Tipo_Grupo_Tensao.MaxLength = 2
        Me.Txt_Sg_Tipo_Grupo_Tensao.Name = "Txt_Sg_Tipo_Grupo_Tensao"
        Me.Txt_Sg_Tipo_Grupo_Tensao.ReadOnly = True
        Me.Txt_Sg_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Tipo_Grupo_Tensao.TabIndex = 8
        Me.Txt_Sg_Tipo_Grupo_Tensao.TabStop = False
        Me.Txt_Sg_Tipo_Grupo_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Grupo_Tensao
        '
        Me.Lbl_Tipo_Grupo_Tensao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Grupo_Tensao.AutoSize = True
        Me.Lbl_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Tipo_Grupo_Tensao.Name = "Lbl_Tipo_Grupo_Tensao"
        Me.Lbl_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Tipo_Grupo_Tensao.TabIndex = 0
        Me.Lbl_Tipo_Grupo_Tensao.Text = "Grupo:"
        Me.Lbl_Tipo_Grupo_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Grupo_Tensao
        '
        Me.Txt_Ds_Tipo_Grupo_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Grupo_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(419, 7)
        Me.Txt_Ds_Tipo_Grupo_Tensao.MaxLength = 255
        Me.Txt_Ds_Tipo_Grupo_Tensao.Name = "Txt_Ds_Tipo_Grupo_Tensao"
        Me.Txt_Ds_Tipo_Grupo_Tensao.ReadOnly = True
        Me.Txt_Ds_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(519, 23)
        Me.Txt_Ds_Tipo_Grupo_Tensao.TabIndex = 9
        Me.Txt_Ds_Tipo_Grupo_Tensao.TabStop = False
        '
        'Txt_Id_Tipo_Grupo_Tensao
        '
        Me.Txt_Id_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Tipo_Grupo_Tensao.MaxLength = 20
        Me.Txt_Id_Tipo_Grupo_Tensao.Name = "Txt_Id_Tipo_Grupo_Tensao"
        Me.Txt_Id_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Grupo_Tensao.TabIndex = 1
        Me.Txt_Id_Tipo_Grupo_Tensao.Text = "0"
        Me.Txt_Id_Tipo_Grupo_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Tpg_Outros
        '
        Me.Tcl_Dados_Tpg_Outros.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Ligacao_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Ligacao_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Ligacao_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Ligacao_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Ligacao_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Tipo_Ligacao_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Ligacao_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Ligacao_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Ligacao_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Ligacao_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Potencia_Reativa)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Potencia_Reativa)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Potencia_Reativa)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Potencia_Reativa)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Potencia_Reativa)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_Tipo_Potencia_Reativa)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Potencia_Reativa)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Potencia_Reativa)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Potencia_Reativa)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Potencia_Reativa)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Outros.Name = "Tcl_Dados_Tpg_Outros"
        Me.Tcl_Dados_Tpg_Outros.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Outros.Size = New System.Drawing.Size(946, 213)
        Me.Tcl_Dados_Tpg_Outros.TabIndex = 1
        Me.Tcl_Dados_Tpg_Outros.Text = "Outros"
        '
        'Txt_Sg_Tipo_Ligacao_Compensador_Reativo
        '
        Me.Txt_Sg_Tipo_Ligacao_Compensador_Reativo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Ligacao_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Ligacao_Compensador_Reativo.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Sg_Tipo_Ligacao_Compensador_Reativo.MaxLength = 2
        Me.Txt_Sg_Tipo_Ligacao_Compensador_Reativo.Name = "Txt_Sg_Tipo_Ligacao_Compensador_Reativo"
        Me.Txt_Sg_Tipo_Ligacao_Compensador_Reativo.ReadOnly = True
        Me.Txt_Sg_Tipo_Ligacao_Compensador_Reativo.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Tipo_Ligacao_Compensador_Reativo.TabIndex = 58
        Me.Txt_Sg_Tipo_Ligacao_Compensador_Reativo.TabStop = False
        Me.Txt_Sg_Tipo_Ligacao_Compensador_Reativo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Ligacao_Compensador_Reativo
        '
        Me.Lbl_Tipo_Ligacao_Compensador_Reativo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Ligacao_Compensador_Reativo.AutoSize = True
        Me.Lbl_Tipo_Ligacao_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ligacao_Compensador_Reativo.Location = New System.Drawing.Point(7, 156)
        Me.Lbl_Tipo_Ligacao_Compensador_Reativo.Name = "Lbl_Tipo_Ligacao_Compensador_Reativo"
        Me.Lbl_Tipo_Ligacao_Compensador_Reativo.Size = New System.Drawing.Size(77, 15)
        Me.Lbl_Tipo_Ligacao_Compensador_Reativo.TabIndex = 50
        Me.Lbl_Tipo_Ligacao_Compensador_Reativo.Text = "Tipo Ligação:"
        Me.Lbl_Tipo_Ligacao_Compensador_Reativo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Ligacao_Compensador_Reativo
        '
        Me.Txt_Ds_Tipo_Ligacao_Compensador_Reativo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Ligacao_Compensador_Reativo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Ligacao_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Ligacao_Compensador_Reativo.Location = New System.Drawing.Point(419, 152)
        Me.Txt_Ds_Tipo_Ligacao_Compensador_Reativo.MaxLength = 255
        Me.Txt_Ds_Tipo_Ligacao_Compensador_Reativo.Name = "Txt_Ds_Tipo_Ligacao_Compensador_Reativo"
        Me.Txt_Ds_Tipo_Ligacao_Compensador_Reativo.ReadOnly = True
        Me.Txt_Ds_Tipo_Ligacao_Compensador_Reativo.Size = New System.Drawing.Size(519, 23)
        Me.Txt_Ds_Tipo_Ligacao_Compensador_Reativo.TabIndex = 59
        Me.Txt_Ds_Tipo_Ligacao_Compensador_Reativo.TabStop = False
        '
        'Txt_Id_Tipo_Ligacao_Compensador_Reativo
        '
        Me.Txt_Id_Tipo_Ligacao_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Ligacao_Compensador_Reativo.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Tipo_Ligacao_Compensador_Reativo.MaxLength = 20
        Me.Txt_Id_Tipo_Ligacao_Compensador_Reativo.Name = "Txt_Id_Tipo_Ligacao_Compensador_Reativo"
        Me.Txt_Id_Tipo_Ligacao_Compensador_Reativo.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Ligacao_Compensador_Reativo.TabIndex = 51
        Me.Txt_Id_Tipo_Ligacao_Compensador_Reativo.Text = "0"
        Me.Txt_Id_Tipo_Ligacao_Compensador_Reativo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Fase_Conexao
        '
        Me.Txt_Sg_Tipo_Fase_Conexao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fase_Conexao.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Sg_Tipo_Fase_Conexao.MaxLength = 4
        Me.Txt_Sg_Tipo_Fase_Conexao.Name = "Txt_Sg_Tipo_Fase_Conexao"
        Me.Txt_Sg_Tipo_Fase_Conexao.ReadOnly = True
        Me.Txt_Sg_Tipo_Fase_Conexao.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Fase_Conexao.TabIndex = 48
        Me.Txt_Sg_Tipo_Fase_Conexao.TabStop = False
        Me.Txt_Sg_Tipo_Fase_Conexao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Fase_Conexao
        '
        Me.Lbl_Tipo_Fase_Conexao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Fase_Conexao.AutoSize = True
        Me.Lbl_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Fase_Conexao.Location = New System.Drawing.Point(7, 126)
        Me.Lbl_Tipo_Fase_Conexao.Name = "Lbl_Tipo_Fase_Conexao"
        Me.Lbl_Tipo_Fase_Conexao.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_Tipo_Fase_Conexao.TabIndex = 40
        Me.Lbl_Tipo_Fase_Conexao.Text = "Fase Conexão:"
        Me.Lbl_Tipo_Fase_Conexao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Fase_Conexao
        '
        Me.Txt_Ds_Tipo_Fase_Conexao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Fase_Conexao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fase_Conexao.Location = New System.Drawing.Point(429, 123)
        Me.Txt_Ds_Tipo_Fase_Conexao.MaxLength = 255
        Me.Txt_Ds_Tipo_Fase_Conexao.Name = "Txt_Ds_Tipo_Fase_Conexao"
        Me.Txt_Ds_Tipo_Fase_Conexao.ReadOnly = True
        Me.Txt_Ds_Tipo_Fase_Conexao.Size = New System.Drawing.Size(509, 23)
        Me.Txt_Ds_Tipo_Fase_Conexao.TabIndex = 49
        Me.Txt_Ds_Tipo_Fase_Conexao.TabStop = False
        '
        'Txt_Id_Tipo_Fase_Conexao
        '
        Me.Txt_Id_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fase_Conexao.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Tipo_Fase_Conexao.MaxLength = 20
        Me.Txt_Id_Tipo_Fase_Conexao.Name = "Txt_Id_Tipo_Fase_Conexao"
        Me.Txt_Id_Tipo_Fase_Conexao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fase_Conexao.TabIndex = 41
        Me.Txt_Id_Tipo_Fase_Conexao.Text = "0"
        Me.Txt_Id_Tipo_Fase_Conexao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Tipo_Tensao
        '
        Me.Txt_Vl_Tipo_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Tensao.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Vl_Tipo_Tensao.MaxLength = 18
        Me.Txt_Vl_Tipo_Tensao.Name = "Txt_Vl_Tipo_Tensao"
        Me.Txt_Vl_Tipo_Tensao.ReadOnly = True
        Me.Txt_Vl_Tipo_Tensao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Tensao.TabIndex = 38
        Me.Txt_Vl_Tipo_Tensao.TabStop = False
        Me.Txt_Vl_Tipo_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Tensao
        '
        Me.Lbl_Tipo_Tensao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Tensao.AutoSize = True
        Me.Lbl_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Tensao.Location = New System.Drawing.Point(5, 96)
        Me.Lbl_Tipo_Tensao.Name = "Lbl_Tipo_Tensao"
        Me.Lbl_Tipo_Tensao.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Tipo_Tensao.TabIndex = 30
        Me.Lbl_Tipo_Tensao.Text = "Tensão:"
        Me.Lbl_Tipo_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Tensao
        '
        Me.Txt_Id_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Tensao.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Tipo_Tensao.MaxLength = 20
        Me.Txt_Id_Tipo_Tensao.Name = "Txt_Id_Tipo_Tensao"
        Me.Txt_Id_Tipo_Tensao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Tensao.TabIndex = 31
        Me.Txt_Id_Tipo_Tensao.Text = "0"
        Me.Txt_Id_Tipo_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Tensao
        '
        Me.Txt_Ds_Tipo_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Tensao.Location = New System.Drawing.Point(487, 94)
        Me.Txt_Ds_Tipo_Tensao.MaxLength = 255
        Me.Txt_Ds_Tipo_Tensao.Name = "Txt_Ds_Tipo_Tensao"
        Me.Txt_Ds_Tipo_Tensao.ReadOnly = True
        Me.Txt_Ds_Tipo_Tensao.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Tipo_Tensao.TabIndex = 39
        Me.Txt_Ds_Tipo_Tensao.TabStop = False
        '
        'Txt_Vl_Tipo_Potencia_Reativa
        '
        Me.Txt_Vl_Tipo_Potencia_Reativa.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Potencia_Reativa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Potencia_Reativa.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Vl_Tipo_Potencia_Reativa.MaxLength = 20
        Me.Txt_Vl_Tipo_Potencia_Reativa.Name = "Txt_Vl_Tipo_Potencia_Reativa"
        Me.Txt_Vl_Tipo_Potencia_Reativa.ReadOnly = True
        Me.Txt_Vl_Tipo_Potencia_Reativa.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Potencia_Reativa.TabIndex = 28
        Me.Txt_Vl_Tipo_Potencia_Reativa.TabStop = False
        Me.Txt_Vl_Tipo_Potencia_Reativa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Potencia_Reativa
        '
        Me.Lbl_Tipo_Potencia_Reativa.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Potencia_Reativa.AutoSize = True
        Me.Lbl_Tipo_Potencia_Reativa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Potencia_Reativa.Location = New System.Drawing.Point(7, 69)
        Me.Lbl_Tipo_Potencia_Reativa.Name = "Lbl_Tipo_Potencia_Reativa"
        Me.Lbl_Tipo_Potencia_Reativa.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Tipo_Potencia_Reativa.TabIndex = 20
        Me.Lbl_Tipo_Potencia_Reativa.Text = "Pot. Reativa:"
        Me.Lbl_Tipo_Potencia_Reativa.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Potencia_Reativa
        '
        Me.Txt_Ds_Tipo_Potencia_Reativa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Potencia_Reativa.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Potencia_Reativa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Potencia_Reativa.Location = New System.Drawing.Point(487, 65)
        Me.Txt_Ds_Tipo_Potencia_Reativa.MaxLength = 255
        Me.Txt_Ds_Tipo_Potencia_Reativa.Name = "Txt_Ds_Tipo_Potencia_Reativa"
        Me.Txt_Ds_Tipo_Potencia_Reativa.ReadOnly = True
        Me.Txt_Ds_Tipo_Potencia_Reativa.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Tipo_Potencia_Reativa.TabIndex = 29
        Me.Txt_Ds_Tipo_Potencia_Reativa.TabStop = False
        '
        'Txt_Id_Tipo_Potencia_Reativa
        '
        Me.Txt_Id_Tipo_Potencia_Reativa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Potencia_Reativa.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Tipo_Potencia_Reativa.MaxLength = 20
        Me.Txt_Id_Tipo_Potencia_Reativa.Name = "Txt_Id_Tipo_Potencia_Reativa"
        Me.Txt_Id_Tipo_Potencia_Reativa.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Potencia_Reativa.TabIndex = 21
        Me.Txt_Id_Tipo_Potencia_Reativa.Text = "0"
        Me.Txt_Id_Tipo_Potencia_Reativa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.MaxLength = 5
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Name = "Txt_Sg_Tipo_Capacidade_Elo_Fusivel"
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.ReadOnly = True
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(61, 23)
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.TabIndex = 18
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.AutoSize = True
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(7, 40)
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.Name = "Lbl_Tipo_Capacidade_Elo_Fusivel"
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(65, 15)
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.TabIndex = 10
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.Text = "Elo Fusível:"
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(447, 36)
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.MaxLength = 255
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Name = "Txt_Ds_Tipo_Capacidade_Elo_Fusivel"
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.ReadOnly = True
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(491, 23)
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.TabIndex = 19
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        '
        'Txt_Id_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.MaxLength = 20
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.Name = "Txt_Id_Tipo_Capacidade_Elo_Fusivel"
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.TabIndex = 11
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.Text = "0"
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Tipo_Classe_Tensao
        '
        Me.Txt_Vl_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Vl_Tipo_Classe_Tensao.MaxLength = 18
        Me.Txt_Vl_Tipo_Classe_Tensao.Name = "Txt_Vl_Tipo_Classe_Tensao"
        Me.Txt_Vl_Tipo_Classe_Tensao.ReadOnly = True
        Me.Txt_Vl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Classe_Tensao.TabIndex = 8
        Me.Txt_Vl_Tipo_Classe_Tensao.TabStop = False
        Me.Txt_Vl_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Classe_Tensao
        '
        Me.Lbl_Tipo_Classe_Tensao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Classe_Tensao.AutoSize = True
        Me.Lbl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Tipo_Classe_Tensao.Name = "Lbl_Tipo_Classe_Tensao"
        Me.Lbl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(82, 15)
        Me.Lbl_Tipo_Classe_Tensao.TabIndex = 0
        Me.Lbl_Tipo_Classe_Tensao.Text = "Classe Tensão:"
        Me.Lbl_Tipo_Classe_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Classe_Tensao
        '
        Me.Txt_Ds_Tipo_Classe_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Classe_Tensao.Location = New System.Drawing.Point(487, 7)
        Me.Txt_Ds_Tipo_Classe_Tensao.MaxLength = 255
        Me.Txt_Ds_Tipo_Classe_Tensao.Name = "Txt_Ds_Tipo_Classe_Tensao"
        Me.Txt_Ds_Tipo_Classe_Tensao.ReadOnly = True
        Me.Txt_Ds_Tipo_Classe_Tensao.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Tipo_Classe_Tensao.TabIndex = 9
        Me.Txt_Ds_Tipo_Classe_Tensao.TabStop = False
        '
        'Txt_Id_Tipo_Classe_Tensao
        '
        Me.Txt_Id_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Classe_Tensao.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Tipo_Classe_Tensao.MaxLength = 20
        Me.Txt_Id_Tipo_Classe_Tensao.Name = "Txt_Id_Tipo_Classe_Tensao"
        Me.Txt_Id_Tipo_Classe_Tensao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Classe_Tensao.TabIndex = 1
        Me.Txt_Id_Tipo_Classe_Tensao.Text = "0"
        Me.Txt_Id_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Tpg_Localizacao
        '
        Me.Tcl_Dados_Tpg_Localizacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_In_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Conjunto)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Localizacao.Name = "Tcl_Dados_Tpg_Localizacao"
        Me.Tcl_Dados_Tpg_Localizacao.Size = New System.Drawing.Size(946, 213)
        Me.Tcl_Dados_Tpg_Localizacao.TabIndex = 2
        Me.Tcl_Dados_Tpg_Localizacao.Text = "Localização"
        '
        'Txt_Ds_Conjunto_Eletrico
        '
        Me.Txt_Ds_Conjunto_Eletrico.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Conjunto_Eletrico.Location = New System.Drawing.Point(487, 7)
        Me.Txt_Ds_Conjunto_Eletrico.MaxLength = 255
        Me.Txt_Ds_Conjunto_Eletrico.Name = "Txt_Ds_Conjunto_Eletrico"
        Me.Txt_Ds_Conjunto_Eletrico.ReadOnly = True
        Me.Txt_Ds_Conjunto_Eletrico.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Conjunto_Eletrico.TabIndex = 9
        Me.Txt_Ds_Conjunto_Eletrico.TabStop = False
        '
        'Txt_Id_Un_Transformador
        '
        Me.Txt_Id_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Transformador.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Un_Transformador.MaxLength = 20
        Me.Txt_Id_Un_Transformador.Name = "Txt_Id_Un_Transformador"
        Me.Txt_Id_Un_Transformador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Transformador.TabIndex = 31
        Me.Txt_Id_Un_Transformador.Text = "0"
        Me.Txt_Id_Un_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Un_Transformador
        '
        Me.Txt_Ds_Un_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Transformador.Location = New System.Drawing.Point(487, 94)
        Me.Txt_Ds_Un_Transformador.MaxLength = 255
        Me.Txt_Ds_Un_Transformador.Name = "Txt_Ds_Un_Transformador"
        Me.Txt_Ds_Un_Transformador.ReadOnly = True
        Me.Txt_Ds_Un_Transformador.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Un_Transformador.TabIndex = 39
        Me.Txt_Ds_Un_Transformador.TabStop = False
        '
        'Lbl_Un_Transformador
        '
        Me.Lbl_Un_Transformador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Un_Transformador.AutoSize = True
        Me.Lbl_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Un_Transformador.Location = New System.Drawing.Point(7, 97)
        Me.Lbl_Un_Transformador.Name = "Lbl_Un_Transformador"
        Me.Lbl_Un_Transformador.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Un_Transformador.TabIndex = 30
        Me.Lbl_Un_Transformador.Text = "Unid.Transf.:"
        Me.Lbl_Un_Transformador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Conjunto_Eletrico
        '
        Me.Txt_Sg_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Conjunto_Eletrico.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Sg_Conjunto_Eletrico.Name = "Txt_Sg_Conjunto_Eletrico"
        Me.Txt_Sg_Conjunto_Eletrico.ReadOnly = True
        Me.Txt_Sg_Conjunto_Eletrico.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Conjunto_Eletrico.TabIndex = 8
        Me.Txt_Sg_Conjunto_Eletrico.TabStop = False
        Me.Txt_Sg_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_In_Un_Transformador
        '
        Me.Txt_In_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_In_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Transformador.Location = New System.Drawing.Point(380, 94)
        Me.Txt_In_Un_Transformador.MaxLength = 10
        Me.Txt_In_Un_Transformador.Name = "Txt_In_Un_Transformador"
        Me.Txt_In_Un_Transformador.ReadOnly = True
        Me.Txt_In_Un_Transformador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_In_Un_Transformador.TabIndex = 38
        Me.Txt_In_Un_Transformador.TabStop = False
        Me.Txt_In_Un_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sg_Regiao
        '
        Me.Txt_Sg_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao.Location = New System.Drawing.Point(381, 152)
        Me.Txt_Sg_Regiao.MaxLength = 2
        Me.Txt_Sg_Regiao.Name = "Txt_Sg_Regiao"
        Me.Txt_Sg_Regiao.ReadOnly = True
        Me.Txt_Sg_Regiao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Regiao.TabIndex = 58
        Me.Txt_Sg_Regiao.TabStop = False
        Me.Txt_Sg_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Alimentador
        '
        Me.Txt_Sg_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Alimentador.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Alimentador.MaxLength = 20
        Me.Txt_Sg_Alimentador.Name = "Txt_Sg_Alimentador"
        Me.Txt_Sg_Alimentador.ReadOnly = True
        Me.Txt_Sg_Alimentador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Alimentador.TabIndex = 28
        Me.Txt_Sg_Alimentador.TabStop = False
        Me.Txt_Sg_Alimentador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Regiao
        '
        Me.Txt_Ds_Regiao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao.Location = New System.Drawing.Point(420, 152)
        Me.Txt_Ds_Regiao.MaxLength = 255
        Me.Txt_Ds_Regiao.Name = "Txt_Ds_Regiao"
        Me.Txt_Ds_Regiao.ReadOnly = True
        Me.Txt_Ds_Regiao.Size = New System.Drawing.Size(519, 23)
        Me.Txt_Ds_Regiao.TabIndex = 59
        Me.Txt_Ds_Regiao.TabStop = False
        '
        'Txt_Id_Conjunto_Eletrico
        '
        Me.Txt_Id_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Conjunto_Eletrico.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Id_Conjunto_Eletrico.Name = "Txt_Id_Conjunto_Eletrico"
        Me.Txt_Id_Conjunto_Eletrico.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Conjunto_Eletrico.TabIndex = 1
        Me.Txt_Id_Conjunto_Eletrico.Text = "0"
        Me.Txt_Id_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Alimentador
        '
        Me.Lbl_Alimentador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Alimentador.AutoSize = True
        Me.Lbl_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Alimentador.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Alimentador.Name = "Lbl_Alimentador"
        Me.Lbl_Alimentador.Size = New System.Drawing.Size(76, 15)
        Me.Lbl_Alimentador.TabIndex = 20
        Me.Lbl_Alimentador.Text = "Alimentador:"
        Me.Lbl_Alimentador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Regiao
        '
        Me.Txt_Id_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao.Location = New System.Drawing.Point(105, 152)
        Me.Txt_Id_Regiao.MaxLength = 20
        Me.Txt_Id_Regiao.Name = "Txt_Id_Regiao"
        Me.Txt_Id_Regiao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao.TabIndex = 51
        Me.Txt_Id_Regiao.Text = "0"
        Me.Txt_Id_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Alimentador
        '
        Me.Txt_Ds_Alimentador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Alimentador.Location = New System.Drawing.Point(487, 65)
        Me.Txt_Ds_Alimentador.MaxLength = 255
        Me.Txt_Ds_Alimentador.Name = "Txt_Ds_Alimentador"
        Me.Txt_Ds_Alimentador.ReadOnly = True
        Me.Txt_Ds_Alimentador.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Alimentador.TabIndex = 29
        Me.Txt_Ds_Alimentador.TabStop = False
        '
        'Lbl_Regiao
        '
        Me.Lbl_Regiao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Regiao.AutoSize = True
        Me.Lbl_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao.Location = New System.Drawing.Point(8, 155)
        Me.Lbl_Regiao.Name = "Lbl_Regiao"
        Me.Lbl_Regiao.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao.TabIndex = 50
        Me.Lbl_Regiao.Text = "Região:"
        Me.Lbl_Regiao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Conjunto
        '
        Me.Lbl_Conjunto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Conjunto.AutoSize = True
        Me.Lbl_Conjunto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Conjunto.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Conjunto.Name = "Lbl_Conjunto"
        Me.Lbl_Conjunto.Size = New System.Drawing.Size(60, 15)
        Me.Lbl_Conjunto.TabIndex = 0
        Me.Lbl_Conjunto.Text = "Conjunto:"
        Me.Lbl_Conjunto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Alimentador
        '
        Me.Txt_Id_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Alimentador.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Alimentador.MaxLength = 20
        Me.Txt_Id_Alimentador.Name = "Txt_Id_Alimentador"
        Me.Txt_Id_Alimentador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Alimentador.TabIndex = 21
        Me.Txt_Id_Alimentador.Text = "0"
        Me.Txt_Id_Alimentador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Proprietario
        '
        Me.Txt_Sg_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Proprietario.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Sg_Proprietario.MaxLength = 2
        Me.Txt_Sg_Proprietario.Name = "Txt_Sg_Proprietario"
        Me.Txt_Sg_Proprietario.ReadOnly = True
        Me.Txt_Sg_Proprietario.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Proprietario.TabIndex = 48
        Me.Txt_Sg_Proprietario.TabStop = False
        '
    End Sub

End Class
