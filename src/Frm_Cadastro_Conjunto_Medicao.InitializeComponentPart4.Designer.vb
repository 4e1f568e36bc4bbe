Partial Class Frm_Cadastro_Conjunto_Medicao
    Inherits System.Windows.Forms.Form

  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponentPart4()

    '
    'Txt_Id_Tipo_Tensao
    '
    Me.Txt_Id_Tipo_Tensao.Location = New System.Drawing.Point(104, 123)
    Me.Txt_Id_Tipo_Tensao.MaxLength = 20
    Me.Txt_Id_Tipo_Tensao.Name = "Txt_Id_Tipo_Tensao"
    Me.Txt_Id_Tipo_Tensao.Size = New System.Drawing.Size(130, 23)
    Me.Txt_Id_Tipo_Tensao.TabIndex = 41
    Me.Txt_Id_Tipo_Tensao.Text = "0"
    Me.Txt_Id_Tipo_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Txt_Vl_Tipo_Tensao
    '
    Me.Txt_Vl_Tipo_Tensao.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Vl_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Vl_Tipo_Tensao.Location = New System.Drawing.Point(380, 123)
    Me.Txt_Vl_Tipo_Tensao.MaxLength = 18
    Me.Txt_Vl_Tipo_Tensao.Name = "Txt_Vl_Tipo_Tensao"
    Me.Txt_Vl_Tipo_Tensao.ReadOnly = True
    Me.Txt_Vl_Tipo_Tensao.Size = New System.Drawing.Size(101, 23)
    Me.Txt_Vl_Tipo_Tensao.TabIndex = 48
    Me.Txt_Vl_Tipo_Tensao.TabStop = False
    Me.Txt_Vl_Tipo_Tensao.Text = "0,00"
    Me.Txt_Vl_Tipo_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Txt_Ds_Tipo_Tensao
    '
    Me.Txt_Ds_Tipo_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_Ds_Tipo_Tensao.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Ds_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Ds_Tipo_Tensao.Location = New System.Drawing.Point(487, 123)
    Me.Txt_Ds_Tipo_Tensao.MaxLength = 255
    Me.Txt_Ds_Tipo_Tensao.Name = "Txt_Ds_Tipo_Tensao"
    Me.Txt_Ds_Tipo_Tensao.ReadOnly = True
    Me.Txt_Ds_Tipo_Tensao.Size = New System.Drawing.Size(451, 23)
    Me.Txt_Ds_Tipo_Tensao.TabIndex = 49
    Me.Txt_Ds_Tipo_Tensao.TabStop = False
    '
    'Txt_Id_Tipo_Meio_Isolante
    '
    Me.Txt_Id_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Id_Tipo_Meio_Isolante.Location = New System.Drawing.Point(104, 94)
    Me.Txt_Id_Tipo_Meio_Isolante.MaxLength = 20
    Me.Txt_Id_Tipo_Meio_Isolante.Name = "Txt_Id_Tipo_Meio_Isolante"
    Me.Txt_Id_Tipo_Meio_Isolante.Size = New System.Drawing.Size(130, 23)
    Me.Txt_Id_Tipo_Meio_Isolante.TabIndex = 31
    Me.Txt_Id_Tipo_Meio_Isolante.Text = "0"
    Me.Txt_Id_Tipo_Meio_Isolante.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Txt_Sg_Tipo_Meio_Isolante
    '
    Me.Txt_Sg_Tipo_Meio_Isolante.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Sg_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Sg_Tipo_Meio_Isolante.Location = New System.Drawing.Point(380, 94)
    Me.Txt_Sg_Tipo_Meio_Isolante.MaxLength = 2
    Me.Txt_Sg_Tipo_Meio_Isolante.Name = "Txt_Sg_Tipo_Meio_Isolante"
    Me.Txt_Sg_Tipo_Meio_Isolante.ReadOnly = True
    Me.Txt_Sg_Tipo_Meio_Isolante.Size = New System.Drawing.Size(33, 23)
    Me.Txt_Sg_Tipo_Meio_Isolante.TabIndex = 38
    Me.Txt_Sg_Tipo_Meio_Isolante.TabStop = False
    Me.Txt_Sg_Tipo_Meio_Isolante.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Txt_Vl_Tipo_Classe_Tensao
    '
    Me.Txt_Vl_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Vl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Vl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(380, 65)
    Me.Txt_Vl_Tipo_Classe_Tensao.MaxLength = 20
    Me.Txt_Vl_Tipo_Classe_Tensao.Name = "Txt_Vl_Tipo_Classe_Tensao"
    Me.Txt_Vl_Tipo_Classe_Tensao.ReadOnly = True
    Me.Txt_Vl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(101, 23)
    Me.Txt_Vl_Tipo_Classe_Tensao.TabIndex = 28
    Me.Txt_Vl_Tipo_Classe_Tensao.TabStop = False
    Me.Txt_Vl_Tipo_Classe_Tensao.Text = "0,00"
    Me.Txt_Vl_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Lbl_Tipo_Classe_Tensao
    '
    Me.Lbl_Tipo_Classe_Tensao.AutoSize = True
    Me.Lbl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(7, 69)
    Me.Lbl_Tipo_Classe_Tensao.Name = "Lbl_Tipo_Classe_Tensao"
    Me.Lbl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(82, 15)
    Me.Lbl_Tipo_Classe_Tensao.TabIndex = 20
    Me.Lbl_Tipo_Classe_Tensao.Text = "Classe Tensão:"
    Me.Lbl_Tipo_Classe_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Ds_Tipo_Meio_Isolante
    '
    Me.Txt_Ds_Tipo_Meio_Isolante.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_Ds_Tipo_Meio_Isolante.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Ds_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Ds_Tipo_Meio_Isolante.Location = New System.Drawing.Point(419, 94)
    Me.Txt_Ds_Tipo_Meio_Isolante.MaxLength = 255
    Me.Txt_Ds_Tipo_Meio_Isolante.Name = "Txt_Ds_Tipo_Meio_Isolante"
    Me.Txt_Ds_Tipo_Meio_Isolante.ReadOnly = True
    Me.Txt_Ds_Tipo_Meio_Isolante.Size = New System.Drawing.Size(519, 23)
    Me.Txt_Ds_Tipo_Meio_Isolante.TabIndex = 39
    Me.Txt_Ds_Tipo_Meio_Isolante.TabStop = False
    '
    'Txt_Ds_Tipo_Classe_Tensao
    '
    Me.Txt_Ds_Tipo_Classe_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_Ds_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Ds_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Ds_Tipo_Classe_Tensao.Location = New System.Drawing.Point(487, 65)
    Me.Txt_Ds_Tipo_Classe_Tensao.MaxLength = 255
    Me.Txt_Ds_Tipo_Classe_Tensao.Name = "Txt_Ds_Tipo_Classe_Tensao"
    Me.Txt_Ds_Tipo_Classe_Tensao.ReadOnly = True
    Me.Txt_Ds_Tipo_Classe_Tensao.Size = New System.Drawing.Size(451, 23)
    Me.Txt_Ds_Tipo_Classe_Tensao.TabIndex = 29
    Me.Txt_Ds_Tipo_Classe_Tensao.TabStop = False
    '
    'Lbl_Tipo_Meio_Isolante
    '
    Me.Lbl_Tipo_Meio_Isolante.AutoSize = True
    Me.Lbl_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Tipo_Meio_Isolante.Location = New System.Drawing.Point(7, 98)
    Me.Lbl_Tipo_Meio_Isolante.Name = "Lbl_Tipo_Meio_Isolante"
    Me.Lbl_Tipo_Meio_Isolante.Size = New System.Drawing.Size(81, 15)
    Me.Lbl_Tipo_Meio_Isolante.TabIndex = 30
    Me.Lbl_Tipo_Meio_Isolante.Text = "Meio Isolante:"
    Me.Lbl_Tipo_Meio_Isolante.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Id_Tipo_Classe_Tensao
    '
    Me.Txt_Id_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Id_Tipo_Classe_Tensao.Location = New System.Drawing.Point(104, 65)
    Me.Txt_Id_Tipo_Classe_Tensao.MaxLength = 20
    Me.Txt_Id_Tipo_Classe_Tensao.Name = "Txt_Id_Tipo_Classe_Tensao"
    Me.Txt_Id_Tipo_Classe_Tensao.Size = New System.Drawing.Size(130, 23)
    Me.Txt_Id_Tipo_Classe_Tensao.TabIndex = 21
    Me.Txt_Id_Tipo_Classe_Tensao.Text = "0"
    Me.Txt_Id_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Txt_Sg_Tipo_Local_Instalacao
    '
    Me.Txt_Sg_Tipo_Local_Instalacao.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Sg_Tipo_Local_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Sg_Tipo_Local_Instalacao.Location = New System.Drawing.Point(380, 36)
    Me.Txt_Sg_Tipo_Local_Instalacao.MaxLength = 2
    Me.Txt_Sg_Tipo_Local_Instalacao.Name = "Txt_Sg_Tipo_Local_Instalacao"
    Me.Txt_Sg_Tipo_Local_Instalacao.ReadOnly = True
    Me.Txt_Sg_Tipo_Local_Instalacao.Size = New System.Drawing.Size(33, 23)
    Me.Txt_Sg_Tipo_Local_Instalacao.TabIndex = 18
    Me.Txt_Sg_Tipo_Local_Instalacao.TabStop = False
    Me.Txt_Sg_Tipo_Local_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Lbl_Tipo_Local_Instalacao
    '
    Me.Lbl_Tipo_Local_Instalacao.AutoSize = True
    Me.Lbl_Tipo_Local_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Tipo_Local_Instalacao.Location = New System.Drawing.Point(7, 40)
    Me.Lbl_Tipo_Local_Instalacao.Name = "Lbl_Tipo_Local_Instalacao"
    Me.Lbl_Tipo_Local_Instalacao.Size = New System.Drawing.Size(38, 15)
    Me.Lbl_Tipo_Local_Instalacao.TabIndex = 10
    Me.Lbl_Tipo_Local_Instalacao.Text = "Local:"
    Me.Lbl_Tipo_Local_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Ds_Tipo_Local_Instalacao
    '
    Me.Txt_Ds_Tipo_Local_Instalacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_Ds_Tipo_Local_Instalacao.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Ds_Tipo_Local_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Ds_Tipo_Local_Instalacao.Location = New System.Drawing.Point(419, 36)
    Me.Txt_Ds_Tipo_Local_Instalacao.MaxLength = 255
    Me.Txt_Ds_Tipo_Local_Instalacao.Name = "Txt_Ds_Tipo_Local_Instalacao"
    Me.Txt_Ds_Tipo_Local_Instalacao.ReadOnly = True
    Me.Txt_Ds_Tipo_Local_Instalacao.Size = New System.Drawing.Size(520, 23)
    Me.Txt_Ds_Tipo_Local_Instalacao.TabIndex = 19
    Me.Txt_Ds_Tipo_Local_Instalacao.TabStop = False
    '
    'Txt_Id_Tipo_Local_Instalacao
    '
    Me.Txt_Id_Tipo_Local_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Id_Tipo_Local_Instalacao.Location = New System.Drawing.Point(104, 36)
    Me.Txt_Id_Tipo_Local_Instalacao.MaxLength = 20
    Me.Txt_Id_Tipo_Local_Instalacao.Name = "Txt_Id_Tipo_Local_Instalacao"
    Me.Txt_Id_Tipo_Local_Instalacao.Size = New System.Drawing.Size(130, 23)
    Me.Txt_Id_Tipo_Local_Instalacao.TabIndex = 11
    Me.Txt_Id_Tipo_Local_Instalacao.Text = "0"
    Me.Txt_Id_Tipo_Local_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Txt_Sg_Tipo_Conjunto_Medicao
    '
    Me.Txt_Sg_Tipo_Conjunto_Medicao.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Sg_Tipo_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Sg_Tipo_Conjunto_Medicao.Location = New System.Drawing.Point(380, 7)
    Me.Txt_Sg_Tipo_Conjunto_Medicao.MaxLength = 2
    Me.Txt_Sg_Tipo_Conjunto_Medicao.Name = "Txt_Sg_Tipo_Conjunto_Medicao"
    Me.Txt_Sg_Tipo_Conjunto_Medicao.ReadOnly = True
    Me.Txt_Sg_Tipo_Conjunto_Medicao.Size = New System.Drawing.Size(33, 23)
    Me.Txt_Sg_Tipo_Conjunto_Medicao.TabIndex = 8
    Me.Txt_Sg_Tipo_Conjunto_Medicao.TabStop = False
    Me.Txt_Sg_Tipo_Conjunto_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Lbl_Tipo_Conjunto_Medicao
    '
    Me.Lbl_Tipo_Conjunto_Medicao.AutoSize = True
    Me.Lbl_Tipo_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Tipo_Conjunto_Medicao.Location = New System.Drawing.Point(7, 11)
    Me.Lbl_Tipo_Conjunto_Medicao.Name = "Lbl_Tipo_Conjunto_Medicao"
    Me.Lbl_Tipo_Conjunto_Medicao.Size = New System.Drawing.Size(33, 15)
    Me.Lbl_Tipo_Conjunto_Medicao.TabIndex = 0
    Me.Lbl_Tipo_Conjunto_Medicao.Text = "Tipo:"
    Me.Lbl_Tipo_Conjunto_Medicao.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Ds_Tipo_Conjunto_Medicao
    '
    Me.Txt_Ds_Tipo_Conjunto_Medicao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_Ds_Tipo_Conjunto_Medicao.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Ds_Tipo_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Ds_Tipo_Conjunto_Medicao.Location = New System.Drawing.Point(419, 7)
    Me.Txt_Ds_Tipo_Conjunto_Medicao.MaxLength = 255
    Me.Txt_Ds_Tipo_Conjunto_Medicao.Name = "Txt_Ds_Tipo_Conjunto_Medicao"
    Me.Txt_Ds_Tipo_Conjunto_Medicao.ReadOnly = True
    Me.Txt_Ds_Tipo_Conjunto_Medicao.Size = New System.Drawing.Size(520, 23)
    Me.Txt_Ds_Tipo_Conjunto_Medicao.TabIndex = 9
    Me.Txt_Ds_Tipo_Conjunto_Medicao.TabStop = False
    '
    'Txt_Id_Tipo_Conjunto_Medicao
    '
    Me.Txt_Id_Tipo_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Id_Tipo_Conjunto_Medicao.Location = New System.Drawing.Point(104, 7)
    Me.Txt_Id_Tipo_Conjunto_Medicao.MaxLength = 20
    Me.Txt_Id_Tipo_Conjunto_Medicao.Name = "Txt_Id_Tipo_Conjunto_Medicao"
    Me.Txt_Id_Tipo_Conjunto_Medicao.Size = New System.Drawing.Size(130, 23)
    Me.Txt_Id_Tipo_Conjunto_Medicao.TabIndex = 1
    Me.Txt_Id_Tipo_Conjunto_Medicao.Text = "0"
    Me.Txt_Id_Tipo_Conjunto_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Tcl_Dados_Tpg_Outros
    '
    Me.Tcl_Dados_Tpg_Outros.BackColor = System.Drawing.SystemColors.Control
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Retirado)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Classe_Exatidao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Retirado)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Classe_Exatidao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Relacao_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Relacao_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Massa)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Relacao_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Massa)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Relacao_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Classe_Exatidao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Relacao_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Classe_Exatidao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Relacao_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Classe_Exatidao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Relacao_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Movimentacao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Relacao_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Classe_Exatidao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Relacao_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Inspencao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Classe_Exatidao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Fabricacao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Classe_Exatidao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Compra)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Classe_Exatidao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Movimentacao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Posicao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Fabricacao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Grupo_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Instalacao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Unidade)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Inspencao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Posicao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Compra)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Unidade)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Instalacao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Unidade)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Posicao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Unidade)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Unidade)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Situacao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Tipo_Unidade)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Situacao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Situacao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Unidade)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Posicao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Situacao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Unidade)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Situacao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Situacao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Grupo_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Unidade)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Situacao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Situacao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Grupo_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Unidade)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Posicao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Situacao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Grupo_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Grupo_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Posicao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Situacao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Grupo_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Tipo_Grupo_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Posicao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Posicao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Grupo_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Grupo_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Posicao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Posicao_Conjunto_Medicao)
    Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Grupo_Tensao)
    Me.Tcl_Dados_Tpg_Outros.Location = New System.Drawing.Point(4, 24)
    Me.Tcl_Dados_Tpg_Outros.Name = "Tcl_Dados_Tpg_Outros"
    Me.Tcl_Dados_Tpg_Outros.Padding = New System.Windows.Forms.Padding(3)
    Me.Tcl_Dados_Tpg_Outros.Size = New System.Drawing.Size(947, 245)
    Me.Tcl_Dados_Tpg_Outros.TabIndex = 1
    Me.Tcl_Dados_Tpg_Outros.Text = "Outros"
    '
    'Dtp_Dt_Retirado
    '
    Me.Dtp_Dt_Retirado.Enabled = False
    Me.Dtp_Dt_Retirado.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.Dtp_Dt_Retirado.Location = New System.Drawing.Point(480, 181)
    Me.Dtp_Dt_Retirado.Name = "Dtp_Dt_Retirado"
    Me.Dtp_Dt_Retirado.Size = New System.Drawing.Size(95, 23)
    Me.Dtp_Dt_Retirado.TabIndex = 63
    Me.Dtp_Dt_Retirado.TabStop = False
    '
    'Lbl_Tipo_Classe_Exatidao
    '
    Me.Lbl_Tipo_Classe_Exatidao.AutoSize = True
    Me.Lbl_Tipo_Classe_Exatidao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Tipo_Classe_Exatidao.Location = New System.Drawing.Point(7, 127)
    Me.Lbl_Tipo_Classe_Exatidao.Name = "Lbl_Tipo_Classe_Exatidao"
    Me.Lbl_Tipo_Classe_Exatidao.Size = New System.Drawing.Size(69, 15)
    Me.Lbl_Tipo_Classe_Exatidao.TabIndex = 40
    Me.Lbl_Tipo_Classe_Exatidao.Text = "Cl.Exatidão:"
    Me.Lbl_Tipo_Classe_Exatidao.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Lbl_Dt_Retirado
    '
    Me.Lbl_Dt_Retirado.AutoSize = True
    Me.Lbl_Dt_Retirado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Dt_Retirado.Location = New System.Drawing.Point(420, 185)
    Me.Lbl_Dt_Retirado.Name = "Lbl_Dt_Retirado"
    Me.Lbl_Dt_Retirado.Size = New System.Drawing.Size(54, 15)
    Me.Lbl_Dt_Retirado.TabIndex = 62
    Me.Lbl_Dt_Retirado.Text = "Retirado:"
    Me.Lbl_Dt_Retirado.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Id_Tipo_Classe_Exatidao
    '
    Me.Txt_Id_Tipo_Classe_Exatidao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Id_Tipo_Classe_Exatidao.Location = New System.Drawing.Point(104, 123)
    Me.Txt_Id_Tipo_Classe_Exatidao.MaxLength = 20
    Me.Txt_Id_Tipo_Classe_Exatidao.Name = "Txt_Id_Tipo_Classe_Exatidao"
    Me.Txt_Id_Tipo_Classe_Exatidao.Size = New System.Drawing.Size(130, 23)
    Me.Txt_Id_Tipo_Classe_Exatidao.TabIndex = 41
    Me.Txt_Id_Tipo_Classe_Exatidao.Text = "0"
    Me.Txt_Id_Tipo_Classe_Exatidao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Txt_Id_Relacao_Tensao
    '
    Me.Txt_Id_Relacao_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Id_Relacao_Tensao.Location = New System.Drawing.Point(104, 152)
    Me.Txt_Id_Relacao_Tensao.MaxLength = 20
    Me.Txt_Id_Relacao_Tensao.Name = "Txt_Id_Relacao_Tensao"
    Me.Txt_Id_Relacao_Tensao.Size = New System.Drawing.Size(130, 23)
    Me.Txt_Id_Relacao_Tensao.TabIndex = 50
    Me.Txt_Id_Relacao_Tensao.Text = "0"
    Me.Txt_Id_Relacao_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Lbl_Massa
    '
    Me.Lbl_Massa.AutoSize = True
    Me.Lbl_Massa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Massa.Location = New System.Drawing.Point(7, 185)
    Me.Lbl_Massa.Name = "Lbl_Massa"
    Me.Lbl_Massa.Size = New System.Drawing.Size(68, 15)
    Me.Lbl_Massa.TabIndex = 58
    Me.Lbl_Massa.Text = "Massa (Kg):"
    Me.Lbl_Massa.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Ds_Tipo_Classe_Exatidao
    '
    Me.Txt_Ds_Tipo_Classe_Exatidao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_Ds_Tipo_Classe_Exatidao.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Ds_Tipo_Classe_Exatidao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Ds_Tipo_Classe_Exatidao.Location = New System.Drawing.Point(380, 123)
    Me.Txt_Ds_Tipo_Classe_Exatidao.MaxLength = 255
    Me.Txt_Ds_Tipo_Classe_Exatidao.Name = "Txt_Ds_Tipo_Classe_Exatidao"
    Me.Txt_Ds_Tipo_Classe_Exatidao.ReadOnly = True
    Me.Txt_Ds_Tipo_Classe_Exatidao.Size = New System.Drawing.Size(558, 23)
    Me.Txt_Ds_Tipo_Classe_Exatidao.TabIndex = 48
    Me.Txt_Ds_Tipo_Classe_Exatidao.TabStop = False
    '
    'Lbl_Relacao_Tensao
    '
    Me.Lbl_Relacao_Tensao.AutoSize = True
    Me.Lbl_Relacao_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Relacao_Tensao.Location = New System.Drawing.Point(7, 156)
    Me.Lbl_Relacao_Tensao.Name = "Lbl_Relacao_Tensao"
    Me.Lbl_Relacao_Tensao.Size = New System.Drawing.Size(65, 15)
    Me.Lbl_Relacao_Tensao.TabIndex = 49
    Me.Lbl_Relacao_Tensao.Text = "Rel.Tensão:"
    Me.Lbl_Relacao_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Lbl_Dt_Movimentacao
    '
    Me.Lbl_Dt_Movimentacao.AutoSize = True
    Me.Lbl_Dt_Movimentacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Dt_Movimentacao.Location = New System.Drawing.Point(213, 214)
    Me.Lbl_Dt_Movimentacao.Name = "Lbl_Dt_Movimentacao"
    Me.Lbl_Dt_Movimentacao.Size = New System.Drawing.Size(90, 15)
    Me.Lbl_Dt_Movimentacao.TabIndex = 66
    Me.Lbl_Dt_Movimentacao.Text = "Movimentação:"
    Me.Lbl_Dt_Movimentacao.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Ds_Relacao_Tensao
    '
    Me.Txt_Ds_Relacao_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_Ds_Relacao_Tensao.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Ds_Relacao_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Ds_Relacao_Tensao.Location = New System.Drawing.Point(380, 152)
    Me.Txt_Ds_Relacao_Tensao.MaxLength = 255
    Me.Txt_Ds_Relacao_Tensao.Name = "Txt_Ds_Relacao_Tensao"
    Me.Txt_Ds_Relacao_Tensao.ReadOnly = True
    Me.Txt_Ds_Relacao_Tensao.Size = New System.Drawing.Size(558, 23)
    Me.Txt_Ds_Relacao_Tensao.TabIndex = 57
    Me.Txt_Ds_Relacao_Tensao.TabStop = False
    '
    'Lbl_Dt_Inspencao
    '
    Me.Lbl_Dt_Inspencao.AutoSize = True
    Me.Lbl_Dt_Inspencao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Dt_Inspencao.Location = New System.Drawing.Point(410, 214)
    Me.Lbl_Dt_Inspencao.Name = "Lbl_Dt_Inspencao"
    Me.Lbl_Dt_Inspencao.Size = New System.Drawing.Size(64, 15)
    Me.Lbl_Dt_Inspencao.TabIndex = 68
    Me.Lbl_Dt_Inspencao.Text = "Inspenção:"
    Me.Lbl_Dt_Inspencao.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Lbl_Dt_Fabricacao
    '
    Me.Lbl_Dt_Fabricacao.AutoSize = True
    Me.Lbl_Dt_Fabricacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Dt_Fabricacao.Location = New System.Drawing.Point(581, 185)
    Me.Lbl_Dt_Fabricacao.Name = "Lbl_Dt_Fabricacao"
    Me.Lbl_Dt_Fabricacao.Size = New System.Drawing.Size(67, 15)
    Me.Lbl_Dt_Fabricacao.TabIndex = 64
    Me.Lbl_Dt_Fabricacao.Text = "Fabricação:"
    Me.Lbl_Dt_Fabricacao.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Lbl_Dt_Compra
    '
    Me.Lbl_Dt_Compra.AutoSize = True
    Me.Lbl_Dt_Compra.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Dt_Compra.Location = New System.Drawing.Point(595, 214)
    Me.Lbl_Dt_Compra.Name = "Lbl_Dt_Compra"
    Me.Lbl_Dt_Compra.Size = New System.Drawing.Size(53, 15)
    Me.Lbl_Dt_Compra.TabIndex = 70
    Me.Lbl_Dt_Compra.Text = "Compra:"
    Me.Lbl_Dt_Compra.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Dtp_Dt_Movimentacao
    '
    Me.Dtp_Dt_Movimentacao.Enabled = False
    Me.Dtp_Dt_Movimentacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.Dtp_Dt_Movimentacao.Location = New System.Drawing.Point(309, 210)
    Me.Dtp_Dt_Movimentacao.Name = "Dtp_Dt_Movimentacao"
    Me.Dtp_Dt_Movimentacao.Size = New System.Drawing.Size(95, 23)
    Me.Dtp_Dt_Movimentacao.TabIndex = 67
    Me.Dtp_Dt_Movimentacao.TabStop = False
    '
    'Txt_Sg_Posicao_Conjunto_Medicao
    '
    Me.Txt_Sg_Posicao_Conjunto_Medicao.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Sg_Posicao_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Sg_Posicao_Conjunto_Medicao.Location = New System.Drawing.Point(380, 94)
    Me.Txt_Sg_Posicao_Conjunto_Medicao.MaxLength = 2
    Me.Txt_Sg_Posicao_Conjunto_Medicao.Name = "Txt_Sg_Posicao_Conjunto_Medicao"
    Me.Txt_Sg_Posicao_Conjunto_Medicao.ReadOnly = True
    Me.Txt_Sg_Posicao_Conjunto_Medicao.Size = New System.Drawing.Size(33, 23)
    Me.Txt_Sg_Posicao_Conjunto_Medicao.TabIndex = 38
    Me.Txt_Sg_Posicao_Conjunto_Medicao.TabStop = False
    Me.Txt_Sg_Posicao_Conjunto_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Dtp_Dt_Fabricacao
    '
    Me.Dtp_Dt_Fabricacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.Dtp_Dt_Fabricacao.Location = New System.Drawing.Point(654, 181)
    Me.Dtp_Dt_Fabricacao.Name = "Dtp_Dt_Fabricacao"
    Me.Dtp_Dt_Fabricacao.Size = New System.Drawing.Size(95, 23)
    Me.Dtp_Dt_Fabricacao.TabIndex = 65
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
    'Lbl_Dt_Instalacao
    '
    Me.Lbl_Dt_Instalacao.AutoSize = True
    Me.Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Dt_Instalacao.Location = New System.Drawing.Point(240, 185)
    Me.Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
    Me.Lbl_Dt_Instalacao.Size = New System.Drawing.Size(63, 15)
    Me.Lbl_Dt_Instalacao.TabIndex = 60
    Me.Lbl_Dt_Instalacao.Text = "Instalação:"
    Me.Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Dtp_Dt_Inspencao
    '
    Me.Dtp_Dt_Inspencao.Enabled = False
    Me.Dtp_Dt_Inspencao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.Dtp_Dt_Inspencao.Location = New System.Drawing.Point(480, 210)
    Me.Dtp_Dt_Inspencao.Name = "Dtp_Dt_Inspencao"
    Me.Dtp_Dt_Inspencao.Size = New System.Drawing.Size(95, 23)
    Me.Dtp_Dt_Inspencao.TabIndex = 69
    '
    'Lbl_Posicao_Conjunto_Medicao
    '
    Me.Lbl_Posicao_Conjunto_Medicao.AutoSize = True
    Me.Lbl_Posicao_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Posicao_Conjunto_Medicao.Location = New System.Drawing.Point(7, 98)
    Me.Lbl_Posicao_Conjunto_Medicao.Name = "Lbl_Posicao_Conjunto_Medicao"
    Me.Lbl_Posicao_Conjunto_Medicao.Size = New System.Drawing.Size(51, 15)
    Me.Lbl_Posicao_Conjunto_Medicao.TabIndex = 30
    Me.Lbl_Posicao_Conjunto_Medicao.Text = "Posição:"
    Me.Lbl_Posicao_Conjunto_Medicao.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Dtp_Dt_Compra
    '
    Me.Dtp_Dt_Compra.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.Dtp_Dt_Compra.Location = New System.Drawing.Point(654, 210)
    Me.Dtp_Dt_Compra.Name = "Dtp_Dt_Compra"
    Me.Dtp_Dt_Compra.Size = New System.Drawing.Size(95, 23)
    Me.Dtp_Dt_Compra.TabIndex = 71
    '
    'Dtp_Dt_Instalacao
    '
    Me.Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.Dtp_Dt_Instalacao.Location = New System.Drawing.Point(309, 181)
    Me.Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
    Me.Dtp_Dt_Instalacao.Size = New System.Drawing.Size(95, 23)
    Me.Dtp_Dt_Instalacao.TabIndex = 61
    '
    'Txt_Ds_Posicao_Conjunto_Medicao
    '
    Me.Txt_Ds_Posicao_Conjunto_Medicao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_Ds_Posicao_Conjunto_Medicao.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Ds_Posicao_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Ds_Posicao_Conjunto_Medicao.Location = New System.Drawing.Point(419, 94)
    Me.Txt_Ds_Posicao_Conjunto_Medicao.MaxLength = 255
    Me.Txt_Ds_Posicao_Conjunto_Medicao.Name = "Txt_Ds_Posicao_Conjunto_Medicao"
    Me.Txt_Ds_Posicao_Conjunto_Medicao.ReadOnly = True
    Me.Txt_Ds_Posicao_Conjunto_Medicao.Size = New System.Drawing.Size(519, 23)
    Me.Txt_Ds_Posicao_Conjunto_Medicao.TabIndex = 39
    Me.Txt_Ds_Posicao_Conjunto_Medicao.TabStop = False
    '
    'Txt_Id_Situacao_Conjunto_Medicao
    '
    Me.Txt_Id_Situacao_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Id_Situacao_Conjunto_Medicao.Location = New System.Drawing.Point(104, 65)
    Me.Txt_Id_Situacao_Conjunto_Medicao.MaxLength = 20
    Me.Txt_Id_Situacao_Conjunto_Medicao.Name = "Txt_Id_Situacao_Conjunto_Medicao"
    Me.Txt_Id_Situacao_Conjunto_Medicao.Size = New System.Drawing.Size(130, 23)
    Me.Txt_Id_Situacao_Conjunto_Medicao.TabIndex = 21
    Me.Txt_Id_Situacao_Conjunto_Medicao.Text = "0"
    Me.Txt_Id_Situacao_Conjunto_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Txt_Sg_Tipo_Unidade
    '
    Me.Txt_Sg_Tipo_Unidade.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Sg_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Sg_Tipo_Unidade.Location = New System.Drawing.Point(380, 36)
    Me.Txt_Sg_Tipo_Unidade.MaxLength = 12
    Me.Txt_Sg_Tipo_Unidade.Name = "Txt_Sg_Tipo_Unidade"
    Me.Txt_Sg_Tipo_Unidade.ReadOnly = True
    Me.Txt_Sg_Tipo_Unidade.Size = New System.Drawing.Size(101, 23)
    Me.Txt_Sg_Tipo_Unidade.TabIndex = 18
    Me.Txt_Sg_Tipo_Unidade.TabStop = False
    Me.Txt_Sg_Tipo_Unidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Txt_Sg_Situacao_Conjunto_Medicao
    '
    Me.Txt_Sg_Situacao_Conjunto_Medicao.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Sg_Situacao_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Sg_Situacao_Conjunto_Medicao.Location = New System.Drawing.Point(380, 65)
    Me.Txt_Sg_Situacao_Conjunto_Medicao.MaxLength = 2
    Me.Txt_Sg_Situacao_Conjunto_Medicao.Name = "Txt_Sg_Situacao_Conjunto_Medicao"
    Me.Txt_Sg_Situacao_Conjunto_Medicao.ReadOnly = True
    Me.Txt_Sg_Situacao_Conjunto_Medicao.Size = New System.Drawing.Size(33, 23)
    Me.Txt_Sg_Situacao_Conjunto_Medicao.TabIndex = 28
    Me.Txt_Sg_Situacao_Conjunto_Medicao.TabStop = False
    Me.Txt_Sg_Situacao_Conjunto_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Lbl_Tipo_Unidade
    '
    Me.Lbl_Tipo_Unidade.AutoSize = True
    Me.Lbl_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Tipo_Unidade.Location = New System.Drawing.Point(7, 40)
    Me.Lbl_Tipo_Unidade.Name = "Lbl_Tipo_Unidade"
    Me.Lbl_Tipo_Unidade.Size = New System.Drawing.Size(80, 15)
    Me.Lbl_Tipo_Unidade.TabIndex = 10
    Me.Lbl_Tipo_Unidade.Text = "Tipo Unidade:"
    Me.Lbl_Tipo_Unidade.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Id_Posicao_Conjunto_Medicao
    '
    Me.Txt_Id_Posicao_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Id_Posicao_Conjunto_Medicao.Location = New System.Drawing.Point(104, 94)
    Me.Txt_Id_Posicao_Conjunto_Medicao.MaxLength = 20
    Me.Txt_Id_Posicao_Conjunto_Medicao.Name = "Txt_Id_Posicao_Conjunto_Medicao"
    Me.Txt_Id_Posicao_Conjunto_Medicao.Size = New System.Drawing.Size(130, 23)
    Me.Txt_Id_Posicao_Conjunto_Medicao.TabIndex = 31
    Me.Txt_Id_Posicao_Conjunto_Medicao.Text = "0"
    Me.Txt_Id_Posicao_Conjunto_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Txt_Ds_Tipo_Unidade
    '
    Me.Txt_Ds_Tipo_Unidade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_Ds_Tipo_Unidade.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Ds_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Ds_Tipo_Unidade.Location = New System.Drawing.Point(487, 36)
    Me.Txt_Ds_Tipo_Unidade.MaxLength = 255
    Me.Txt_Ds_Tipo_Unidade.Name = "Txt_Ds_Tipo_Unidade"
    Me.Txt_Ds_Tipo_Unidade.ReadOnly = True
    Me.Txt_Ds_Tipo_Unidade.Size = New System.Drawing.Size(452, 23)
    Me.Txt_Ds_Tipo_Unidade.TabIndex = 19
    Me.Txt_Ds_Tipo_Unidade.TabStop = False
    '
    'Lbl_Situacao_Conjunto_Medicao
    '
    Me.Lbl_Situacao_Conjunto_Medicao.AutoSize = True
    Me.Lbl_Situacao_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Situacao_Conjunto_Medicao.Location = New System.Drawing.Point(7, 69)
    Me.Lbl_Situacao_Conjunto_Medicao.Name = "Lbl_Situacao_Conjunto_Medicao"
    Me.Lbl_Situacao_Conjunto_Medicao.Size = New System.Drawing.Size(55, 15)
    Me.Lbl_Situacao_Conjunto_Medicao.TabIndex = 20
    Me.Lbl_Situacao_Conjunto_Medicao.Text = "Situação:"
    Me.Lbl_Situacao_Conjunto_Medicao.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Txt_Ds_Situacao_Conjunto_Medicao
    '
    Me.Txt_Ds_Situacao_Conjunto_Medicao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Txt_Ds_Situacao_Conjunto_Medicao.BackColor = System.Drawing.SystemColors.Control
    Me.Txt_Ds_Situacao_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Ds_Situacao_Conjunto_Medicao.Location = New System.Drawing.Point(419, 65)
    Me.Txt_Ds_Situacao_Conjunto_Medicao.MaxLength = 255
    Me.Txt_Ds_Situacao_Conjunto_Medicao.Name = "Txt_Ds_Situacao_Conjunto_Medicao"
    Me.Txt_Ds_Situacao_Conjunto_Medicao.ReadOnly = True
    Me.Txt_Ds_Situacao_Conjunto_Medicao.Size = New System.Drawing.Size(519, 23)
    Me.Txt_Ds_Situacao_Conjunto_Medicao.TabIndex = 29
    Me.Txt_Ds_Situacao_Conjunto_Medicao.TabStop = False
    '
    'Txt_Id_Tipo_Unidade
    '
    Me.Txt_Id_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Id_Tipo_Unidade.Location = New System.Drawing.Point(104, 36)
    Me.Txt_Id_Tipo_Unidade.MaxLength = 20
    Me.Txt_Id_Tipo_Unidade.Name = "Txt_Id_Tipo_Unidade"
    Me.Txt_Id_Tipo_Unidade.Size = New System.Drawing.Size(130, 23)
    Me.Txt_Id_Tipo_Unidade.TabIndex = 11
    Me.Txt_Id_Tipo_Unidade.Text = "0"
    Me.Txt_Id_Tipo_Unidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Lbl_Tipo_Grupo_Tensao
    '
    Me.Lbl_Tipo_Grupo_Tensao.AutoSize = True
    Me.Lbl_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Lbl_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(7, 11)
    Me.Lbl_Tipo_Grupo_Tensao.Name = "Lbl_Tipo_Grupo_Tensao"
    Me.Lbl_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(43, 15)
    Me.Lbl_Tipo_Grupo_Tensao.TabIndex = 0
    Me.Lbl_Tipo_Grupo_Tensao.Text = "Grupo:"
    Me.Lbl_Tipo_Grupo_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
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
    'Tcl_Dados_Tpg_Localizacao
    '
    Me.Tcl_Dados_Tpg_Localizacao.BackColor = System.Drawing.SystemColors.Control
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Nr_Serie)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Modelo)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Nr_Serie)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Modelo)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Fabricante)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Fabricante)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Fabricante)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Fabricante)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Fabricante)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Fabricante)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Fabricante)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Fabricante)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Fabricante)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Fabricante)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Tipo_Instalacao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Regiao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Regiao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Regiao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Regiao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Conjunto_Eletrico)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Conjunto_Eletrico)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Alimentador)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Conjunto_Eletrico)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Alimentador)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Alimentador)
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
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Regiao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Regiao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Regiao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Regiao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Regiao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Regiao)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Alimentador)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Alimentador)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Alimentador)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Alimentador)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Conjunto_Eletrico)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Alimentador)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Conjunto_Eletrico)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Conjunto_Eletrico)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Conjunto_Eletrico)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Conjunto_Eletrico)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Alimentador)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Conjunto_Eletrico)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Proprietario)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Proprietario)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Proprietario)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Proprietario)
    Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Proprietario)
  End Sub

End Class
