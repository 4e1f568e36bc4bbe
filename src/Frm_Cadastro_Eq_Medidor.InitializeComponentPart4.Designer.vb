Partial Class Frm_Cadastro_Eq_Medidor
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'Lbl_Tipo_Tensao
        '
        Lbl_Tipo_Tensao.Name = "Lbl_Tipo_Tensao"
        Lbl_Tipo_Tensao.Size = New System.Drawing.Size(46, 15)
        Lbl_Tipo_Tensao.TabIndex = 20
        Lbl_Tipo_Tensao.Text = "Tensão:"
        Lbl_Tipo_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Tensao
        '
        Txt_Id_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Tensao.Location = New System.Drawing.Point(104, 65)
        Txt_Id_Tipo_Tensao.MaxLength = 20
        Txt_Id_Tipo_Tensao.Name = "Txt_Id_Tipo_Tensao"
        Txt_Id_Tipo_Tensao.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Tipo_Tensao.TabIndex = 21
        Txt_Id_Tipo_Tensao.Text = "0"
        Txt_Id_Tipo_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Tensao
        '
        Txt_Ds_Tipo_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Tipo_Tensao.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Tipo_Tensao.Enabled = False
        Txt_Ds_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Tensao.Location = New System.Drawing.Point(487, 65)
        Txt_Ds_Tipo_Tensao.MaxLength = 255
        Txt_Ds_Tipo_Tensao.Name = "Txt_Ds_Tipo_Tensao"
        Txt_Ds_Tipo_Tensao.Size = New System.Drawing.Size(451, 23)
        Txt_Ds_Tipo_Tensao.TabIndex = 29
        '
        'Txt_Sg_Tipo_Eq_Medidor
        '
        Txt_Sg_Tipo_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Tipo_Eq_Medidor.Enabled = False
        Txt_Sg_Tipo_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Tipo_Eq_Medidor.Location = New System.Drawing.Point(380, 36)
        Txt_Sg_Tipo_Eq_Medidor.MaxLength = 12
        Txt_Sg_Tipo_Eq_Medidor.Name = "Txt_Sg_Tipo_Eq_Medidor"
        Txt_Sg_Tipo_Eq_Medidor.Size = New System.Drawing.Size(101, 23)
        Txt_Sg_Tipo_Eq_Medidor.TabIndex = 18
        Txt_Sg_Tipo_Eq_Medidor.TabStop = False
        Txt_Sg_Tipo_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Eq_Medidor
        '
        Lbl_Tipo_Eq_Medidor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Tipo_Eq_Medidor.AutoSize = True
        Lbl_Tipo_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Eq_Medidor.Location = New System.Drawing.Point(7, 40)
        Lbl_Tipo_Eq_Medidor.Name = "Lbl_Tipo_Eq_Medidor"
        Lbl_Tipo_Eq_Medidor.Size = New System.Drawing.Size(33, 15)
        Lbl_Tipo_Eq_Medidor.TabIndex = 10
        Lbl_Tipo_Eq_Medidor.Text = "Tipo:"
        Lbl_Tipo_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Eq_Medidor
        '
        Txt_Ds_Tipo_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Tipo_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Tipo_Eq_Medidor.Enabled = False
        Txt_Ds_Tipo_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Eq_Medidor.Location = New System.Drawing.Point(487, 36)
        Txt_Ds_Tipo_Eq_Medidor.MaxLength = 255
        Txt_Ds_Tipo_Eq_Medidor.Name = "Txt_Ds_Tipo_Eq_Medidor"
        Txt_Ds_Tipo_Eq_Medidor.Size = New System.Drawing.Size(451, 23)
        Txt_Ds_Tipo_Eq_Medidor.TabIndex = 19
        Txt_Ds_Tipo_Eq_Medidor.TabStop = False
        '
        'Txt_Id_Tipo_Eq_Medidor
        '
        Txt_Id_Tipo_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Eq_Medidor.Location = New System.Drawing.Point(104, 36)
        Txt_Id_Tipo_Eq_Medidor.MaxLength = 20
        Txt_Id_Tipo_Eq_Medidor.Name = "Txt_Id_Tipo_Eq_Medidor"
        Txt_Id_Tipo_Eq_Medidor.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Tipo_Eq_Medidor.TabIndex = 11
        Txt_Id_Tipo_Eq_Medidor.Text = "0"
        Txt_Id_Tipo_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Unidade
        '
        Txt_Sg_Tipo_Unidade.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Tipo_Unidade.Location = New System.Drawing.Point(380, 7)
        Txt_Sg_Tipo_Unidade.MaxLength = 12
        Txt_Sg_Tipo_Unidade.Name = "Txt_Sg_Tipo_Unidade"
        Txt_Sg_Tipo_Unidade.ReadOnly = True
        Txt_Sg_Tipo_Unidade.Size = New System.Drawing.Size(101, 23)
        Txt_Sg_Tipo_Unidade.TabIndex = 8
        Txt_Sg_Tipo_Unidade.TabStop = False
        Txt_Sg_Tipo_Unidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Unidade
        '
        Lbl_Tipo_Unidade.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Tipo_Unidade.AutoSize = True
        Lbl_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Unidade.Location = New System.Drawing.Point(7, 11)
        Lbl_Tipo_Unidade.Name = "Lbl_Tipo_Unidade"
        Lbl_Tipo_Unidade.Size = New System.Drawing.Size(80, 15)
        Lbl_Tipo_Unidade.TabIndex = 0
        Lbl_Tipo_Unidade.Text = "Tipo Unidade:"
        Lbl_Tipo_Unidade.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Unidade
        '
        Txt_Ds_Tipo_Unidade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Tipo_Unidade.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Unidade.Location = New System.Drawing.Point(487, 7)
        Txt_Ds_Tipo_Unidade.MaxLength = 255
        Txt_Ds_Tipo_Unidade.Name = "Txt_Ds_Tipo_Unidade"
        Txt_Ds_Tipo_Unidade.ReadOnly = True
        Txt_Ds_Tipo_Unidade.Size = New System.Drawing.Size(451, 23)
        Txt_Ds_Tipo_Unidade.TabIndex = 9
        Txt_Ds_Tipo_Unidade.TabStop = False
        '
        'Txt_Id_Tipo_Unidade
        '
        Txt_Id_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Unidade.Location = New System.Drawing.Point(104, 7)
        Txt_Id_Tipo_Unidade.MaxLength = 20
        Txt_Id_Tipo_Unidade.Name = "Txt_Id_Tipo_Unidade"
        Txt_Id_Tipo_Unidade.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Tipo_Unidade.TabIndex = 1
        Txt_Id_Tipo_Unidade.Text = "0"
        Txt_Id_Tipo_Unidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Tpg_Fase_Caracteristica
        '
        Tcl_Dados_Tpg_Fase_Caracteristica.BackColor = System.Drawing.SystemColors.Control
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Ult_Tipo_Comunicacao_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Pri_Tipo_Comunicacao_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Prox_Tipo_Comunicacao_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Ant_Tipo_Comunicacao_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Cadastro_Tipo_Comunicacao_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Sg_Tipo_Comunicacao_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Lbl_Tipo_Comunicacao_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Ds_Tipo_Comunicacao_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Localiza_Tipo_Comunicacao_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Id_Tipo_Comunicacao_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Ult_Modulo_Display_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Pri_Modulo_Display_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Prox_Modulo_Display_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Ant_Modulo_Display_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Cadastro_Modulo_Display_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Sg_Modulo_Display_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Lbl_Modulo_Display_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Ds_Modulo_Display_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Localiza_Modulo_Display_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Id_Modulo_Display_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Ult_Modulo_Corte_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Pri_Modulo_Corte_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Prox_Modulo_Corte_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Ant_Modulo_Corte_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Cadastro_Modulo_Corte_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Sg_Modulo_Corte_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Lbl_Modulo_Corte_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Ds_Modulo_Corte_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Localiza_Modulo_Corte_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Id_Modulo_Corte_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Ult_Grandeza_Medida_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Pri_Grandeza_Medida_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Prox_Grandeza_Medida_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Ant_Grandeza_Medida_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Cadastro_Grandeza_Medida_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Sg_Grandeza_Medida_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Lbl_Grandeza_Medida_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Ds_Grandeza_Medida_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Localiza_Grandeza_Medida_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Id_Grandeza_Medida_Eq_Medidor)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fases_Polos)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fases_Polos)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fases_Polos)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fases_Polos)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Cadastro_Tipo_Fases_Polos)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Sg_Tipo_Fases_Polos)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Id_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Lbl_Tipo_Fases_Polos)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Ds_Tipo_Fases_Polos)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Ds_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Lbl_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Id_Tipo_Fases_Polos)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Txt_Sg_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Localiza_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Localiza_Tipo_Fases_Polos)
        Tcl_Dados_Tpg_Fase_Caracteristica.Controls.Add(Me.Btn_Cadastro_Tipo_Fase_Conexao)
        Tcl_Dados_Tpg_Fase_Caracteristica.Location = New System.Drawing.Point(4, 24)
        Tcl_Dados_Tpg_Fase_Caracteristica.Name = "Tcl_Dados_Tpg_Fase_Caracteristica"
        Tcl_Dados_Tpg_Fase_Caracteristica.Padding = New System.Windows.Forms.Padding(3)
        Tcl_Dados_Tpg_Fase_Caracteristica.Size = New System.Drawing.Size(948, 209)
        Tcl_Dados_Tpg_Fase_Caracteristica.TabIndex = 1
        Tcl_Dados_Tpg_Fase_Caracteristica.Text = "Fases / Polos / Carac."
        '
        'Txt_Sg_Tipo_Comunicacao_Eq_Medidor
        '
        Txt_Sg_Tipo_Comunicacao_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Tipo_Comunicacao_Eq_Medidor.Enabled = False
        Txt_Sg_Tipo_Comunicacao_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Tipo_Comunicacao_Eq_Medidor.Location = New System.Drawing.Point(380, 152)
        Txt_Sg_Tipo_Comunicacao_Eq_Medidor.MaxLength = 2
        Txt_Sg_Tipo_Comunicacao_Eq_Medidor.Name = "Txt_Sg_Tipo_Comunicacao_Eq_Medidor"
        Txt_Sg_Tipo_Comunicacao_Eq_Medidor.Size = New System.Drawing.Size(43, 23)
        Txt_Sg_Tipo_Comunicacao_Eq_Medidor.TabIndex = 58
        Txt_Sg_Tipo_Comunicacao_Eq_Medidor.TabStop = False
        Txt_Sg_Tipo_Comunicacao_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Comunicacao_Eq_Medidor
        '
        Lbl_Tipo_Comunicacao_Eq_Medidor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Tipo_Comunicacao_Eq_Medidor.AutoSize = True
        Lbl_Tipo_Comunicacao_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Comunicacao_Eq_Medidor.Location = New System.Drawing.Point(7, 156)
        Lbl_Tipo_Comunicacao_Eq_Medidor.Name = "Lbl_Tipo_Comunicacao_Eq_Medidor"
        Lbl_Tipo_Comunicacao_Eq_Medidor.Size = New System.Drawing.Size(84, 15)
        Lbl_Tipo_Comunicacao_Eq_Medidor.TabIndex = 50
        Lbl_Tipo_Comunicacao_Eq_Medidor.Text = "Comunicação:"
        Lbl_Tipo_Comunicacao_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Comunicacao_Eq_Medidor
        '
        Txt_Ds_Tipo_Comunicacao_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Tipo_Comunicacao_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Tipo_Comunicacao_Eq_Medidor.Enabled = False
        Txt_Ds_Tipo_Comunicacao_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Comunicacao_Eq_Medidor.Location = New System.Drawing.Point(429, 152)
        Txt_Ds_Tipo_Comunicacao_Eq_Medidor.MaxLength = 255
        Txt_Ds_Tipo_Comunicacao_Eq_Medidor.Name = "Txt_Ds_Tipo_Comunicacao_Eq_Medidor"
        Txt_Ds_Tipo_Comunicacao_Eq_Medidor.Size = New System.Drawing.Size(509, 23)
        Txt_Ds_Tipo_Comunicacao_Eq_Medidor.TabIndex = 59
        Txt_Ds_Tipo_Comunicacao_Eq_Medidor.TabStop = False
        '
        'Txt_Id_Tipo_Comunicacao_Eq_Medidor
        '
        Txt_Id_Tipo_Comunicacao_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Comunicacao_Eq_Medidor.Location = New System.Drawing.Point(104, 152)
        Txt_Id_Tipo_Comunicacao_Eq_Medidor.MaxLength = 20
        Txt_Id_Tipo_Comunicacao_Eq_Medidor.Name = "Txt_Id_Tipo_Comunicacao_Eq_Medidor"
        Txt_Id_Tipo_Comunicacao_Eq_Medidor.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Tipo_Comunicacao_Eq_Medidor.TabIndex = 51
        Txt_Id_Tipo_Comunicacao_Eq_Medidor.Text = "0"
        Txt_Id_Tipo_Comunicacao_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Modulo_Display_Eq_Medidor
        '
        Txt_Sg_Modulo_Display_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Modulo_Display_Eq_Medidor.Enabled = False
        Txt_Sg_Modulo_Display_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Modulo_Display_Eq_Medidor.Location = New System.Drawing.Point(380, 123)
        Txt_Sg_Modulo_Display_Eq_Medidor.MaxLength = 2
        Txt_Sg_Modulo_Display_Eq_Medidor.Name = "Txt_Sg_Modulo_Display_Eq_Medidor"
        Txt_Sg_Modulo_Display_Eq_Medidor.Size = New System.Drawing.Size(43, 23)
        Txt_Sg_Modulo_Display_Eq_Medidor.TabIndex = 48
        Txt_Sg_Modulo_Display_Eq_Medidor.TabStop = False
        Txt_Sg_Modulo_Display_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Modulo_Display_Eq_Medidor
        '
        Lbl_Modulo_Display_Eq_Medidor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Modulo_Display_Eq_Medidor.AutoSize = True
        Lbl_Modulo_Display_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Modulo_Display_Eq_Medidor.Location = New System.Drawing.Point(7, 127)
        Lbl_Modulo_Display_Eq_Medidor.Name = "Lbl_Modulo_Display_Eq_Medidor"
        Lbl_Modulo_Display_Eq_Medidor.Size = New System.Drawing.Size(76, 15)
        Lbl_Modulo_Display_Eq_Medidor.TabIndex = 40
        Lbl_Modulo_Display_Eq_Medidor.Text = "Mod.Display:"
        Lbl_Modulo_Display_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Modulo_Display_Eq_Medidor
        '
        Txt_Ds_Modulo_Display_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Modulo_Display_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Modulo_Display_Eq_Medidor.Enabled = False
        Txt_Ds_Modulo_Display_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Modulo_Display_Eq_Medidor.Location = New System.Drawing.Point(429, 123)
        Txt_Ds_Modulo_Display_Eq_Medidor.MaxLength = 255
        Txt_Ds_Modulo_Display_Eq_Medidor.Name = "Txt_Ds_Modulo_Display_Eq_Medidor"
        Txt_Ds_Modulo_Display_Eq_Medidor.Size = New System.Drawing.Size(509, 23)
        Txt_Ds_Modulo_Display_Eq_Medidor.TabIndex = 49
        Txt_Ds_Modulo_Display_Eq_Medidor.TabStop = False
        '
        'Txt_Id_Modulo_Display_Eq_Medidor
        '
        Txt_Id_Modulo_Display_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Modulo_Display_Eq_Medidor.Location = New System.Drawing.Point(104, 123)
        Txt_Id_Modulo_Display_Eq_Medidor.MaxLength = 20
        Txt_Id_Modulo_Display_Eq_Medidor.Name = "Txt_Id_Modulo_Display_Eq_Medidor"
        Txt_Id_Modulo_Display_Eq_Medidor.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Modulo_Display_Eq_Medidor.TabIndex = 41
        Txt_Id_Modulo_Display_Eq_Medidor.Text = "0"
        Txt_Id_Modulo_Display_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Modulo_Corte_Eq_Medidor
        '
        Txt_Sg_Modulo_Corte_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Modulo_Corte_Eq_Medidor.Enabled = False
        Txt_Sg_Modulo_Corte_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Modulo_Corte_Eq_Medidor.Location = New System.Drawing.Point(380, 94)
        Txt_Sg_Modulo_Corte_Eq_Medidor.MaxLength = 2
        Txt_Sg_Modulo_Corte_Eq_Medidor.Name = "Txt_Sg_Modulo_Corte_Eq_Medidor"
        Txt_Sg_Modulo_Corte_Eq_Medidor.Size = New System.Drawing.Size(43, 23)
        Txt_Sg_Modulo_Corte_Eq_Medidor.TabIndex = 38
        Txt_Sg_Modulo_Corte_Eq_Medidor.TabStop = False
        Txt_Sg_Modulo_Corte_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Modulo_Corte_Eq_Medidor
        '
        Lbl_Modulo_Corte_Eq_Medidor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Modulo_Corte_Eq_Medidor.AutoSize = True
        Lbl_Modulo_Corte_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Modulo_Corte_Eq_Medidor.Location = New System.Drawing.Point(7, 98)
        Lbl_Modulo_Corte_Eq_Medidor.Name = "Lbl_Modulo_Corte_Eq_Medidor"
        Lbl_Modulo_Corte_Eq_Medidor.Size = New System.Drawing.Size(67, 15)
        Lbl_Modulo_Corte_Eq_Medidor.TabIndex = 30
        Lbl_Modulo_Corte_Eq_Medidor.Text = "Mod.Corte:"
        Lbl_Modulo_Corte_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Modulo_Corte_Eq_Medidor
        '
        Txt_Ds_Modulo_Corte_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Modulo_Corte_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Modulo_Corte_Eq_Medidor.Enabled = False
        Txt_Ds_Modulo_Corte_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Modulo_Corte_Eq_Medidor.Location = New System.Drawing.Point(429, 94)
        Txt_Ds_Modulo_Corte_Eq_Medidor.MaxLength = 255
        Txt_Ds_Modulo_Corte_Eq_Medidor.Name = "Txt_Ds_Modulo_Corte_Eq_Medidor"
        Txt_Ds_Modulo_Corte_Eq_Medidor.Size = New System.Drawing.Size(509, 23)
        Txt_Ds_Modulo_Corte_Eq_Medidor.TabIndex = 39
        Txt_Ds_Modulo_Corte_Eq_Medidor.TabStop = False
        '
        'Txt_Id_Modulo_Corte_Eq_Medidor
        '
        Txt_Id_Modulo_Corte_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Modulo_Corte_Eq_Medidor.Location = New System.Drawing.Point(104, 94)
        Txt_Id_Modulo_Corte_Eq_Medidor.MaxLength = 20
        Txt_Id_Modulo_Corte_Eq_Medidor.Name = "Txt_Id_Modulo_Corte_Eq_Medidor"
        Txt_Id_Modulo_Corte_Eq_Medidor.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Modulo_Corte_Eq_Medidor.TabIndex = 31
        Txt_Id_Modulo_Corte_Eq_Medidor.Text = "0"
        Txt_Id_Modulo_Corte_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Grandeza_Medida_Eq_Medidor
        '
        Txt_Sg_Grandeza_Medida_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Grandeza_Medida_Eq_Medidor.Enabled = False
        Txt_Sg_Grandeza_Medida_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(380, 65)
        Txt_Sg_Grandeza_Medida_Eq_Medidor.MaxLength = 2
        Txt_Sg_Grandeza_Medida_Eq_Medidor.Name = "Txt_Sg_Grandeza_Medida_Eq_Medidor"
        Txt_Sg_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(43, 23)
        Txt_Sg_Grandeza_Medida_Eq_Medidor.TabIndex = 28
        Txt_Sg_Grandeza_Medida_Eq_Medidor.TabStop = False
        Txt_Sg_Grandeza_Medida_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Grandeza_Medida_Eq_Medidor
        '
        Lbl_Grandeza_Medida_Eq_Medidor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Grandeza_Medida_Eq_Medidor.AutoSize = True
        Lbl_Grandeza_Medida_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(7, 69)
        Lbl_Grandeza_Medida_Eq_Medidor.Name = "Lbl_Grandeza_Medida_Eq_Medidor"
        Lbl_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(89, 15)
        Lbl_Grandeza_Medida_Eq_Medidor.TabIndex = 20
        Lbl_Grandeza_Medida_Eq_Medidor.Text = "Grandeza Med.:"
        Lbl_Grandeza_Medida_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Grandeza_Medida_Eq_Medidor
        '
        Txt_Ds_Grandeza_Medida_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Grandeza_Medida_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Grandeza_Medida_Eq_Medidor.Enabled = False
        Txt_Ds_Grandeza_Medida_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(429, 65)
        Txt_Ds_Grandeza_Medida_Eq_Medidor.MaxLength = 255
        Txt_Ds_Grandeza_Medida_Eq_Medidor.Name = "Txt_Ds_Grandeza_Medida_Eq_Medidor"
        Txt_Ds_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(509, 23)
        Txt_Ds_Grandeza_Medida_Eq_Medidor.TabIndex = 29
        Txt_Ds_Grandeza_Medida_Eq_Medidor.TabStop = False
        '
        'Txt_Id_Grandeza_Medida_Eq_Medidor
        '
        Txt_Id_Grandeza_Medida_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(104, 65)
        Txt_Id_Grandeza_Medida_Eq_Medidor.MaxLength = 20
        Txt_Id_Grandeza_Medida_Eq_Medidor.Name = "Txt_Id_Grandeza_Medida_Eq_Medidor"
        Txt_Id_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Grandeza_Medida_Eq_Medidor.TabIndex = 21
        Txt_Id_Grandeza_Medida_Eq_Medidor.Text = "0"
        Txt_Id_Grandeza_Medida_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Fases_Polos
        '
        Txt_Sg_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Tipo_Fases_Polos.Enabled = False
        Txt_Sg_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Tipo_Fases_Polos.Location = New System.Drawing.Point(380, 7)
        Txt_Sg_Tipo_Fases_Polos.MaxLength = 1
        Txt_Sg_Tipo_Fases_Polos.Name = "Txt_Sg_Tipo_Fases_Polos"
        Txt_Sg_Tipo_Fases_Polos.Size = New System.Drawing.Size(43, 23)
        Txt_Sg_Tipo_Fases_Polos.TabIndex = 8
        Txt_Sg_Tipo_Fases_Polos.TabStop = False
        Txt_Sg_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Tipo_Fase_Conexao
        '
        Txt_Id_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Fase_Conexao.Location = New System.Drawing.Point(104, 36)
        Txt_Id_Tipo_Fase_Conexao.MaxLength = 20
        Txt_Id_Tipo_Fase_Conexao.Name = "Txt_Id_Tipo_Fase_Conexao"
        Txt_Id_Tipo_Fase_Conexao.ReadOnly = True
        Txt_Id_Tipo_Fase_Conexao.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Tipo_Fase_Conexao.TabIndex = 11
        Txt_Id_Tipo_Fase_Conexao.Text = "0"
        Txt_Id_Tipo_Fase_Conexao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Fases_Polos
        '
        Lbl_Tipo_Fases_Polos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Tipo_Fases_Polos.AutoSize = True
        Lbl_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Fases_Polos.Location = New System.Drawing.Point(7, 11)
        Lbl_Tipo_Fases_Polos.Name = "Lbl_Tipo_Fases_Polos"
        Lbl_Tipo_Fases_Polos.Size = New System.Drawing.Size(72, 15)
        Lbl_Tipo_Fases_Polos.TabIndex = 0
        Lbl_Tipo_Fases_Polos.Text = "Fases/Polos:"
        Lbl_Tipo_Fases_Polos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Fases_Polos
        '
        Txt_Ds_Tipo_Fases_Polos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Tipo_Fases_Polos.Enabled = False
        Txt_Ds_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Fases_Polos.Location = New System.Drawing.Point(429, 7)
        Txt_Ds_Tipo_Fases_Polos.MaxLength = 255
        Txt_Ds_Tipo_Fases_Polos.Name = "Txt_Ds_Tipo_Fases_Polos"
        Txt_Ds_Tipo_Fases_Polos.Size = New System.Drawing.Size(509, 23)
        Txt_Ds_Tipo_Fases_Polos.TabIndex = 9
        Txt_Ds_Tipo_Fases_Polos.TabStop = False
        '
        'Txt_Ds_Tipo_Fase_Conexao
        '
        Txt_Ds_Tipo_Fase_Conexao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Tipo_Fase_Conexao.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Tipo_Fase_Conexao.Enabled = False
        Txt_Ds_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Fase_Conexao.Location = New System.Drawing.Point(429, 36)
        Txt_Ds_Tipo_Fase_Conexao.MaxLength = 255
        Txt_Ds_Tipo_Fase_Conexao.Name = "Txt_Ds_Tipo_Fase_Conexao"
        Txt_Ds_Tipo_Fase_Conexao.Size = New System.Drawing.Size(509, 23)
        Txt_Ds_Tipo_Fase_Conexao.TabIndex = 19
        Txt_Ds_Tipo_Fase_Conexao.TabStop = False
        '
        'Lbl_Tipo_Fase_Conexao
        '
        Lbl_Tipo_Fase_Conexao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Tipo_Fase_Conexao.AutoSize = True
        Lbl_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Fase_Conexao.Location = New System.Drawing.Point(7, 40)
        Lbl_Tipo_Fase_Conexao.Name = "Lbl_Tipo_Fase_Conexao"
        Lbl_Tipo_Fase_Conexao.Size = New System.Drawing.Size(83, 15)
        Lbl_Tipo_Fase_Conexao.TabIndex = 10
        Lbl_Tipo_Fase_Conexao.Text = "Fase Conexão:"
        Lbl_Tipo_Fase_Conexao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Fases_Polos
        '
        Txt_Id_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Fases_Polos.Location = New System.Drawing.Point(104, 7)
        Txt_Id_Tipo_Fases_Polos.MaxLength = 20
        Txt_Id_Tipo_Fases_Polos.Name = "Txt_Id_Tipo_Fases_Polos"
        Txt_Id_Tipo_Fases_Polos.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Tipo_Fases_Polos.TabIndex = 1
        Txt_Id_Tipo_Fases_Polos.Text = "0"
        Txt_Id_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Fase_Conexao
        '
        Txt_Sg_Tipo_Fase_Conexao.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Tipo_Fase_Conexao.Enabled = False
        Txt_Sg_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Tipo_Fase_Conexao.Location = New System.Drawing.Point(380, 36)
        Txt_Sg_Tipo_Fase_Conexao.MaxLength = 4
        Txt_Sg_Tipo_Fase_Conexao.Name = "Txt_Sg_Tipo_Fase_Conexao"
        Txt_Sg_Tipo_Fase_Conexao.Size = New System.Drawing.Size(43, 23)
        Txt_Sg_Tipo_Fase_Conexao.TabIndex = 18
        Txt_Sg_Tipo_Fase_Conexao.TabStop = False
        Txt_Sg_Tipo_Fase_Conexao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tcl_Dados_Tpg_Outros
        '
        Tcl_Dados_Tpg_Outros.BackColor = System.Drawing.SystemColors.Control
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Nr_Digitos)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Qt_Fases)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Chk_Digital)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Nr_Serie)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Modelo)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Nr_Serie)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Modelo)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Fabricante)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Fabricante)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Fabricante)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Fabricante)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Fabricante)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Fabricante)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Fabricante)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Fabricante)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Fabricante)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Fabricante)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Instalacao)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Situacao_Eq_Medidor)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Situacao_Eq_Medidor)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Situacao_Eq_Medidor)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Situacao_Eq_Medidor)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Situacao_Eq_Medidor)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Situacao_Eq_Medidor)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Situacao_Eq_Medidor)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Situacao_Eq_Medidor)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Situacao_Eq_Medidor)
        Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Situacao_Eq_Medidor)
        Tcl_Dados_Tpg_Outros.Location = New System.Drawing.Point(4, 24)
        Tcl_Dados_Tpg_Outros.Name = "Tcl_Dados_Tpg_Outros"
        Tcl_Dados_Tpg_Outros.Padding = New System.Windows.Forms.Padding(3)
        Tcl_Dados_Tpg_Outros.Size = New System.Drawing.Size(948, 209)
        Tcl_Dados_Tpg_Outros.TabIndex = 2
        Tcl_Dados_Tpg_Outros.Text = "Outros"
        '
        'Txt_Nr_Digitos
        '
        Txt_Nr_Digitos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Nr_Digitos.Location = New System.Drawing.Point(104, 151)
        Txt_Nr_Digitos.MaxLength = 1
        Txt_Nr_Digitos.Name = "Txt_Nr_Digitos"
        Txt_Nr_Digitos.Size = New System.Drawing.Size(76, 23)
        Txt_Nr_Digitos.TabIndex = 15
        Txt_Nr_Digitos.Text = "0"
        Txt_Nr_Digitos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Qt_Fases
        '
        Lbl_Qt_Fases.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Qt_Fases.AutoSize = True
        Lbl_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Qt_Fases.Location = New System.Drawing.Point(7, 155)
        Lbl_Qt_Fases.Name = "Lbl_Qt_Fases"
        Lbl_Qt_Fases.Size = New System.Drawing.Size(63, 15)
        Lbl_Qt_Fases.TabIndex = 14
        Lbl_Qt_Fases.Text = "Nr.Dígitos:"
        Lbl_Qt_Fases.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Chk_Digital
        '
        Chk_Digital.AutoSize = True
        Chk_Digital.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Chk_Digital.Checked = True
        Chk_Digital.CheckState = System.Windows.Forms.CheckState.Checked
        Chk_Digital.Location = New System.Drawing.Point(186, 153)
        Chk_Digital.Name = "Chk_Digital"
        Chk_Digital.Size = New System.Drawing.Size(104, 19)
        Chk_Digital.TabIndex = 16
        Chk_Digital.TabStop = False
        Chk_Digital.Text = "Display Digital:"
        Chk_Digital.UseVisualStyleBackColor = True
        '
        'Lbl_Nr_Serie
        '
        Lbl_Nr_Serie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Nr_Serie.AutoSize = True
        Lbl_Nr_Serie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Nr_Serie.Location = New System.Drawing.Point(7, 127)
        Lbl_Nr_Serie.Name = "Lbl_Nr_Serie"
        Lbl_Nr_Serie.Size = New System.Drawing.Size(70, 15)
        Lbl_Nr_Serie.TabIndex = 12
        Lbl_Nr_Serie.Text = "Nr. de Série:"
        Lbl_Nr_Serie.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Modelo
        '
        Lbl_Modelo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Modelo.AutoSize = True
        Lbl_Modelo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Modelo.Location = New System.Drawing.Point(7, 98)
        Lbl_Modelo.Name = "Lbl_Modelo"
        Lbl_Modelo.Size = New System.Drawing.Size(51, 15)
        Lbl_Modelo.TabIndex = 10
        Lbl_Modelo.Text = "Modelo:"
        Lbl_Modelo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Nr_Serie
        '
        Txt_Nr_Serie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Nr_Serie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Nr_Serie.Location = New System.Drawing.Point(104, 123)
        Txt_Nr_Serie.MaxLength = 255
        Txt_Nr_Serie.Name = "Txt_Nr_Serie"
        Txt_Nr_Serie.Size = New System.Drawing.Size(834, 23)
        Txt_Nr_Serie.TabIndex = 13
        '
        'Txt_Modelo
        '
        Txt_Modelo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Modelo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Modelo.Location = New System.Drawing.Point(104, 94)
        Txt_Modelo.MaxLength = 255
        Txt_Modelo.Name = "Txt_Modelo"
        Txt_Modelo.Size = New System.Drawing.Size(834, 23)
        Txt_Modelo.TabIndex = 11
        '
        'Txt_Sg_Fabricante
        '
        Txt_Sg_Fabricante.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Fabricante.Location = New System.Drawing.Point(380, 65)
        Txt_Sg_Fabricante.MaxLength = 4
        Txt_Sg_Fabricante.Name = "Txt_Sg_Fabricante"
        Txt_Sg_Fabricante.ReadOnly = True
        Txt_Sg_Fabricante.Size = New System.Drawing.Size(65, 23)
        Txt_Sg_Fabricante.TabIndex = 8
        Txt_Sg_Fabricante.TabStop = False
        Txt_Sg_Fabricante.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Fabricante
        '
        Txt_Ds_Fabricante.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Fabricante.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Fabricante.Location = New System.Drawing.Point(451, 65)
        Txt_Ds_Fabricante.MaxLength = 255
        Txt_Ds_Fabricante.Name = "Txt_Ds_Fabricante"
        Txt_Ds_Fabricante.ReadOnly = True
        Txt_Ds_Fabricante.Size = New System.Drawing.Size(487, 23)
        Txt_Ds_Fabricante.TabIndex = 9
        Txt_Ds_Fabricante.TabStop = False
        '
        'Txt_Id_Fabricante
        '
        Txt_Id_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Fabricante.Location = New System.Drawing.Point(104, 65)
        Txt_Id_Fabricante.MaxLength = 20
        Txt_Id_Fabricante.Name = "Txt_Id_Fabricante"
        Txt_Id_Fabricante.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Fabricante.TabIndex = 1
        Txt_Id_Fabricante.Text = "0"
        Txt_Id_Fabricante.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Fabricante
        '
        Lbl_Fabricante.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Fabricante.AutoSize = True
        Lbl_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Fabricante.Location = New System.Drawing.Point(7, 69)
        Lbl_Fabricante.Name = "Lbl_Fabricante"
        Lbl_Fabricante.Size = New System.Drawing.Size(65, 15)
        Lbl_Fabricante.TabIndex = 0
        Lbl_Fabricante.Text = "Fabricante:"
        Lbl_Fabricante.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Tipo_Instalacao
        '
        Txt_Sg_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Tipo_Instalacao.Enabled = False
        Txt_Sg_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Tipo_Instalacao.Location = New System.Drawing.Point(380, 36)
        Txt_Sg_Tipo_Instalacao.MaxLength = 15
        Txt_Sg_Tipo_Instalacao.Name = "Txt_Sg_Tipo_Instalacao"
        Txt_Sg_Tipo_Instalacao.Size = New System.Drawing.Size(101, 23)
        Txt_Sg_Tipo_Instalacao.TabIndex = 18
        Txt_Sg_Tipo_Instalacao.TabStop = False
        Txt_Sg_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Instalacao
        '
        Lbl_Tipo_Instalacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Tipo_Instalacao.AutoSize = True
        Lbl_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Instalacao.Location = New System.Drawing.Point(7, 40)
        Lbl_Tipo_Instalacao.Name = "Lbl_Tipo_Instalacao"
        Lbl_Tipo_Instalacao.Size = New System.Drawing.Size(89, 15)
        Lbl_Tipo_Instalacao.TabIndex = 10
        Lbl_Tipo_Instalacao.Text = "Tipo Instalação:"
        Lbl_Tipo_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Instalacao
        '
        Txt_Ds_Tipo_Instalacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Tipo_Instalacao.Enabled = False
        Txt_Ds_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Instalacao.Location = New System.Drawing.Point(487, 36)
        Txt_Ds_Tipo_Instalacao.MaxLength = 255
        Txt_Ds_Tipo_Instalacao.Name = "Txt_Ds_Tipo_Instalacao"
        Txt_Ds_Tipo_Instalacao.Size = New System.Drawing.Size(451, 23)
        Txt_Ds_Tipo_Instalacao.TabIndex = 19
        Txt_Ds_Tipo_Instalacao.TabStop = False
        '
        'Txt_Id_Tipo_Instalacao
        '
        Txt_Id_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Instalacao.Location = New System.Drawing.Point(104, 36)
        Txt_Id_Tipo_Instalacao.MaxLength = 20
        Txt_Id_Tipo_Instalacao.Name = "Txt_Id_Tipo_Instalacao"
        Txt_Id_Tipo_Instalacao.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Tipo_Instalacao.TabIndex = 11
        Txt_Id_Tipo_Instalacao.Text = "0"
        Txt_Id_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Situacao_Eq_Medidor
        '
        Txt_Id_Situacao_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Situacao_Eq_Medidor.Location = New System.Drawing.Point(104, 7)
        Txt_Id_Situacao_Eq_Medidor.MaxLength = 20
        Txt_Id_Situacao_Eq_Medidor.Name = "Txt_Id_Situacao_Eq_Medidor"
        Txt_Id_Situacao_Eq_Medidor.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Situacao_Eq_Medidor.TabIndex = 1
        Txt_Id_Situacao_Eq_Medidor.Text = "0"
        Txt_Id_Situacao_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Situacao_Eq_Medidor
        '
        Txt_Sg_Situacao_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
    End Sub

End Class
