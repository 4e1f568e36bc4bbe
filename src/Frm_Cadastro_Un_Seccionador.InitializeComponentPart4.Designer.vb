Partial Class Frm_Cadastro_Un_Seccionador
    Inherits System.Windows.Forms.Form

    'Atenção: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Txt_Id_Situacao_Un_Seccionador
        '
        Me.Txt_Id_Situacao_Un_Seccionador.MaxLength = 20
        Me.Txt_Id_Situacao_Un_Seccionador.Name = "Txt_Id_Situacao_Un_Seccionador"
        Me.Txt_Id_Situacao_Un_Seccionador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Un_Seccionador.TabIndex = 41
        Me.Txt_Id_Situacao_Un_Seccionador.Text = "0"
        Me.Txt_Id_Situacao_Un_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Situacao_Un_Seccionador
        '
        Me.Txt_Ds_Situacao_Un_Seccionador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Un_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Un_Seccionador.Enabled = False
        Me.Txt_Ds_Situacao_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Un_Seccionador.Location = New System.Drawing.Point(419, 123)
        Me.Txt_Ds_Situacao_Un_Seccionador.MaxLength = 255
        Me.Txt_Ds_Situacao_Un_Seccionador.Name = "Txt_Ds_Situacao_Un_Seccionador"
        Me.Txt_Ds_Situacao_Un_Seccionador.Size = New System.Drawing.Size(520, 23)
        Me.Txt_Ds_Situacao_Un_Seccionador.TabIndex = 49
        Me.Txt_Ds_Situacao_Un_Seccionador.TabStop = False
        '
        'Lbl_Situacao_Un_Seccionador
        '
        Me.Lbl_Situacao_Un_Seccionador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Situacao_Un_Seccionador.AutoSize = True
        Me.Lbl_Situacao_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Un_Seccionador.Location = New System.Drawing.Point(7, 126)
        Me.Lbl_Situacao_Un_Seccionador.Name = "Lbl_Situacao_Un_Seccionador"
        Me.Lbl_Situacao_Un_Seccionador.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Un_Seccionador.TabIndex = 40
        Me.Lbl_Situacao_Un_Seccionador.Text = "Situação:"
        Me.Lbl_Situacao_Un_Seccionador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Situacao_Un_Seccionador
        '
        Me.Txt_Sg_Situacao_Un_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Un_Seccionador.Enabled = False
        Me.Txt_Sg_Situacao_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Un_Seccionador.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Sg_Situacao_Un_Seccionador.MaxLength = 2
        Me.Txt_Sg_Situacao_Un_Seccionador.Name = "Txt_Sg_Situacao_Un_Seccionador"
        Me.Txt_Sg_Situacao_Un_Seccionador.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Situacao_Un_Seccionador.TabIndex = 48
        Me.Txt_Sg_Situacao_Un_Seccionador.TabStop = False
        Me.Txt_Sg_Situacao_Un_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Posicao_Estado_Operacao
        '
        Me.Txt_Sg_Tipo_Posicao_Estado_Operacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Posicao_Estado_Operacao.Enabled = False
        Me.Txt_Sg_Tipo_Posicao_Estado_Operacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Posicao_Estado_Operacao.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Sg_Tipo_Posicao_Estado_Operacao.MaxLength = 2
        Me.Txt_Sg_Tipo_Posicao_Estado_Operacao.Name = "Txt_Sg_Tipo_Posicao_Estado_Operacao"
        Me.Txt_Sg_Tipo_Posicao_Estado_Operacao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Tipo_Posicao_Estado_Operacao.TabIndex = 38
        Me.Txt_Sg_Tipo_Posicao_Estado_Operacao.TabStop = False
        Me.Txt_Sg_Tipo_Posicao_Estado_Operacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Posicao_Estado_Operacao
        '
        Me.Lbl_Tipo_Posicao_Estado_Operacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Posicao_Estado_Operacao.AutoSize = True
        Me.Lbl_Tipo_Posicao_Estado_Operacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Posicao_Estado_Operacao.Location = New System.Drawing.Point(7, 98)
        Me.Lbl_Tipo_Posicao_Estado_Operacao.Name = "Lbl_Tipo_Posicao_Estado_Operacao"
        Me.Lbl_Tipo_Posicao_Estado_Operacao.Size = New System.Drawing.Size(86, 15)
        Me.Lbl_Tipo_Posicao_Estado_Operacao.TabIndex = 30
        Me.Lbl_Tipo_Posicao_Estado_Operacao.Text = "Pos.Op.Estado:"
        Me.Lbl_Tipo_Posicao_Estado_Operacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Posicao_Estado_Operacao
        '
        Me.Txt_Ds_Tipo_Posicao_Estado_Operacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Posicao_Estado_Operacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Posicao_Estado_Operacao.Enabled = False
        Me.Txt_Ds_Tipo_Posicao_Estado_Operacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Posicao_Estado_Operacao.Location = New System.Drawing.Point(419, 94)
        Me.Txt_Ds_Tipo_Posicao_Estado_Operacao.MaxLength = 255
        Me.Txt_Ds_Tipo_Posicao_Estado_Operacao.Name = "Txt_Ds_Tipo_Posicao_Estado_Operacao"
        Me.Txt_Ds_Tipo_Posicao_Estado_Operacao.Size = New System.Drawing.Size(520, 23)
        Me.Txt_Ds_Tipo_Posicao_Estado_Operacao.TabIndex = 39
        Me.Txt_Ds_Tipo_Posicao_Estado_Operacao.TabStop = False
        '
        'Txt_Id_Tipo_Posicao_Estado_Operacao
        '
        Me.Txt_Id_Tipo_Posicao_Estado_Operacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Posicao_Estado_Operacao.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Tipo_Posicao_Estado_Operacao.MaxLength = 20
        Me.Txt_Id_Tipo_Posicao_Estado_Operacao.Name = "Txt_Id_Tipo_Posicao_Estado_Operacao"
        Me.Txt_Id_Tipo_Posicao_Estado_Operacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Posicao_Estado_Operacao.TabIndex = 31
        Me.Txt_Id_Tipo_Posicao_Estado_Operacao.Text = "0"
        Me.Txt_Id_Tipo_Posicao_Estado_Operacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Posicao_Normal_Operacao
        '
        Me.Txt_Sg_Tipo_Posicao_Normal_Operacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Posicao_Normal_Operacao.Enabled = False
        Me.Txt_Sg_Tipo_Posicao_Normal_Operacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Posicao_Normal_Operacao.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Tipo_Posicao_Normal_Operacao.MaxLength = 2
        Me.Txt_Sg_Tipo_Posicao_Normal_Operacao.Name = "Txt_Sg_Tipo_Posicao_Normal_Operacao"
        Me.Txt_Sg_Tipo_Posicao_Normal_Operacao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Tipo_Posicao_Normal_Operacao.TabIndex = 28
        Me.Txt_Sg_Tipo_Posicao_Normal_Operacao.TabStop = False
        Me.Txt_Sg_Tipo_Posicao_Normal_Operacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Posicao_Normal_Operacao
        '
        Me.Lbl_Tipo_Posicao_Normal_Operacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Posicao_Normal_Operacao.AutoSize = True
        Me.Lbl_Tipo_Posicao_Normal_Operacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Posicao_Normal_Operacao.Location = New System.Drawing.Point(7, 69)
        Me.Lbl_Tipo_Posicao_Normal_Operacao.Name = "Lbl_Tipo_Posicao_Normal_Operacao"
        Me.Lbl_Tipo_Posicao_Normal_Operacao.Size = New System.Drawing.Size(91, 15)
        Me.Lbl_Tipo_Posicao_Normal_Operacao.TabIndex = 20
        Me.Lbl_Tipo_Posicao_Normal_Operacao.Text = "Pos.Op.Normal:"
        Me.Lbl_Tipo_Posicao_Normal_Operacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Posicao_Normal_Operacao
        '
        Me.Txt_Ds_Tipo_Posicao_Normal_Operacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Posicao_Normal_Operacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Posicao_Normal_Operacao.Enabled = False
        Me.Txt_Ds_Tipo_Posicao_Normal_Operacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Posicao_Normal_Operacao.Location = New System.Drawing.Point(419, 65)
        Me.Txt_Ds_Tipo_Posicao_Normal_Operacao.MaxLength = 255
        Me.Txt_Ds_Tipo_Posicao_Normal_Operacao.Name = "Txt_Ds_Tipo_Posicao_Normal_Operacao"
        Me.Txt_Ds_Tipo_Posicao_Normal_Operacao.Size = New System.Drawing.Size(520, 23)
        Me.Txt_Ds_Tipo_Posicao_Normal_Operacao.TabIndex = 29
        Me.Txt_Ds_Tipo_Posicao_Normal_Operacao.TabStop = False
        '
        'Txt_Id_Tipo_Posicao_Normal_Operacao
        '
        Me.Txt_Id_Tipo_Posicao_Normal_Operacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Posicao_Normal_Operacao.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Tipo_Posicao_Normal_Operacao.MaxLength = 20
        Me.Txt_Id_Tipo_Posicao_Normal_Operacao.Name = "Txt_Id_Tipo_Posicao_Normal_Operacao"
        Me.Txt_Id_Tipo_Posicao_Normal_Operacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Posicao_Normal_Operacao.TabIndex = 21
        Me.Txt_Id_Tipo_Posicao_Normal_Operacao.Text = "0"
        Me.Txt_Id_Tipo_Posicao_Normal_Operacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Unidade
        '
        Me.Txt_Sg_Tipo_Unidade.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Unidade.Enabled = False
        Me.Txt_Sg_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Unidade.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Tipo_Unidade.MaxLength = 12
        Me.Txt_Sg_Tipo_Unidade.Name = "Txt_Sg_Tipo_Unidade"
        Me.Txt_Sg_Tipo_Unidade.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Unidade.TabIndex = 18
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
        Me.Lbl_Tipo_Unidade.Location = New System.Drawing.Point(7, 39)
        Me.Lbl_Tipo_Unidade.Name = "Lbl_Tipo_Unidade"
        Me.Lbl_Tipo_Unidade.Size = New System.Drawing.Size(80, 15)
        Me.Lbl_Tipo_Unidade.TabIndex = 10
        Me.Lbl_Tipo_Unidade.Text = "Tipo Unidade:"
        Me.Lbl_Tipo_Unidade.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Unidade
        '
        Me.Txt_Ds_Tipo_Unidade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Unidade.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Unidade.Enabled = False
        Me.Txt_Ds_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Unidade.Location = New System.Drawing.Point(487, 36)
        Me.Txt_Ds_Tipo_Unidade.MaxLength = 255
        Me.Txt_Ds_Tipo_Unidade.Name = "Txt_Ds_Tipo_Unidade"
        Me.Txt_Ds_Tipo_Unidade.Size = New System.Drawing.Size(452, 23)
        Me.Txt_Ds_Tipo_Unidade.TabIndex = 19
        Me.Txt_Ds_Tipo_Unidade.TabStop = False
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
        'Txt_Sg_Tipo_Grupo_Tensao
        '
        Me.Txt_Sg_Tipo_Grupo_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Grupo_Tensao.Enabled = False
        Me.Txt_Sg_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Tipo_Grupo_Tensao.MaxLength = 2
        Me.Txt_Sg_Tipo_Grupo_Tensao.Name = "Txt_Sg_Tipo_Grupo_Tensao"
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
        Me.Txt_Ds_Tipo_Grupo_Tensao.Enabled = False
        Me.Txt_Ds_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(419, 7)
        Me.Txt_Ds_Tipo_Grupo_Tensao.MaxLength = 255
        Me.Txt_Ds_Tipo_Grupo_Tensao.Name = "Txt_Ds_Tipo_Grupo_Tensao"
        Me.Txt_Ds_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(520, 23)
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
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Bypass)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Bypass)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Bypass)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Bypass)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Bypass)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Tipo_Bypass)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Bypass)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Bypass)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Bypass)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_Interrupcao_Assimetrica)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Interrupcao_Assimetrica)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Interrupcao_Assimetrica)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Interrupcao_Assimetrica)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Bypass)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Interrupcao_Assimetrica)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Interrupcao_Assimetrica)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Interrupcao_Assimetrica)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Interrupcao_Assimetrica)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Interrupcao_Assimetrica)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Interrupcao_Assimetrica)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Corrente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Meio_Isolante)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Outros.Name = "Tcl_Dados_Tpg_Outros"
        Me.Tcl_Dados_Tpg_Outros.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Outros.Size = New System.Drawing.Size(947, 242)
        Me.Tcl_Dados_Tpg_Outros.TabIndex = 1
        Me.Tcl_Dados_Tpg_Outros.Text = "Outros"
        '
        'Txt_Sg_Tipo_Bypass
        '
        Me.Txt_Sg_Tipo_Bypass.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Bypass.Enabled = False
        Me.Txt_Sg_Tipo_Bypass.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Bypass.Location = New System.Drawing.Point(380, 181)
        Me.Txt_Sg_Tipo_Bypass.MaxLength = 20
        Me.Txt_Sg_Tipo_Bypass.Name = "Txt_Sg_Tipo_Bypass"
        Me.Txt_Sg_Tipo_Bypass.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Tipo_Bypass.TabIndex = 68
        Me.Txt_Sg_Tipo_Bypass.TabStop = False
        Me.Txt_Sg_Tipo_Bypass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Bypass
        '
        Me.Lbl_Tipo_Bypass.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Bypass.AutoSize = True
        Me.Lbl_Tipo_Bypass.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Bypass.Location = New System.Drawing.Point(7, 185)
        Me.Lbl_Tipo_Bypass.Name = "Lbl_Tipo_Bypass"
        Me.Lbl_Tipo_Bypass.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Tipo_Bypass.TabIndex = 60
        Me.Lbl_Tipo_Bypass.Text = "By-Pass:"
        Me.Lbl_Tipo_Bypass.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Bypass
        '
        Me.Txt_Ds_Tipo_Bypass.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Bypass.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Bypass.Enabled = False
        Me.Txt_Ds_Tipo_Bypass.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Bypass.Location = New System.Drawing.Point(419, 181)
        Me.Txt_Ds_Tipo_Bypass.MaxLength = 255
        Me.Txt_Ds_Tipo_Bypass.Name = "Txt_Ds_Tipo_Bypass"
        Me.Txt_Ds_Tipo_Bypass.Size = New System.Drawing.Size(523, 23)
        Me.Txt_Ds_Tipo_Bypass.TabIndex = 69
        Me.Txt_Ds_Tipo_Bypass.TabStop = False
        '
        'Txt_Id_Tipo_Bypass
        '
        Me.Txt_Id_Tipo_Bypass.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Bypass.Location = New System.Drawing.Point(104, 181)
        Me.Txt_Id_Tipo_Bypass.MaxLength = 20
        Me.Txt_Id_Tipo_Bypass.Name = "Txt_Id_Tipo_Bypass"
        Me.Txt_Id_Tipo_Bypass.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Bypass.TabIndex = 61
        Me.Txt_Id_Tipo_Bypass.Text = "0"
        Me.Txt_Id_Tipo_Bypass.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Fase_Conexao
        '
        Me.Txt_Sg_Tipo_Fase_Conexao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fase_Conexao.Enabled = False
        Me.Txt_Sg_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fase_Conexao.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Sg_Tipo_Fase_Conexao.MaxLength = 4
        Me.Txt_Sg_Tipo_Fase_Conexao.Name = "Txt_Sg_Tipo_Fase_Conexao"
        Me.Txt_Sg_Tipo_Fase_Conexao.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Fase_Conexao.TabIndex = 58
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
        Me.Lbl_Tipo_Fase_Conexao.Location = New System.Drawing.Point(7, 155)
        Me.Lbl_Tipo_Fase_Conexao.Name = "Lbl_Tipo_Fase_Conexao"
        Me.Lbl_Tipo_Fase_Conexao.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_Tipo_Fase_Conexao.TabIndex = 50
        Me.Lbl_Tipo_Fase_Conexao.Text = "Fase Conexão:"
        Me.Lbl_Tipo_Fase_Conexao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Fase_Conexao
        '
        Me.Txt_Ds_Tipo_Fase_Conexao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Fase_Conexao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fase_Conexao.Enabled = False
        Me.Txt_Ds_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fase_Conexao.Location = New System.Drawing.Point(429, 152)
        Me.Txt_Ds_Tipo_Fase_Conexao.MaxLength = 255
        Me.Txt_Ds_Tipo_Fase_Conexao.Name = "Txt_Ds_Tipo_Fase_Conexao"
        Me.Txt_Ds_Tipo_Fase_Conexao.Size = New System.Drawing.Size(513, 23)
        Me.Txt_Ds_Tipo_Fase_Conexao.TabIndex = 59
        Me.Txt_Ds_Tipo_Fase_Conexao.TabStop = False
        '
        'Txt_Id_Tipo_Fase_Conexao
        '
        Me.Txt_Id_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fase_Conexao.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Tipo_Fase_Conexao.MaxLength = 20
        Me.Txt_Id_Tipo_Fase_Conexao.Name = "Txt_Id_Tipo_Fase_Conexao"
        Me.Txt_Id_Tipo_Fase_Conexao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fase_Conexao.TabIndex = 51
        Me.Txt_Id_Tipo_Fase_Conexao.Text = "0"
        Me.Txt_Id_Tipo_Fase_Conexao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Interrupcao_Assimetrica
        '
        Me.Txt_Vl_Interrupcao_Assimetrica.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Interrupcao_Assimetrica.Enabled = False
        Me.Txt_Vl_Interrupcao_Assimetrica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Interrupcao_Assimetrica.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Vl_Interrupcao_Assimetrica.MaxLength = 20
        Me.Txt_Vl_Interrupcao_Assimetrica.Name = "Txt_Vl_Interrupcao_Assimetrica"
        Me.Txt_Vl_Interrupcao_Assimetrica.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Interrupcao_Assimetrica.TabIndex = 48
        Me.Txt_Vl_Interrupcao_Assimetrica.TabStop = False
        Me.Txt_Vl_Interrupcao_Assimetrica.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Interrupcao_Assimetrica
        '
        Me.Lbl_Interrupcao_Assimetrica.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Interrupcao_Assimetrica.AutoSize = True
        Me.Lbl_Interrupcao_Assimetrica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Interrupcao_Assimetrica.Location = New System.Drawing.Point(7, 127)
        Me.Lbl_Interrupcao_Assimetrica.Name = "Lbl_Interrupcao_Assimetrica"
        Me.Lbl_Interrupcao_Assimetrica.Size = New System.Drawing.Size(88, 15)
        Me.Lbl_Interrupcao_Assimetrica.TabIndex = 40
        Me.Lbl_Interrupcao_Assimetrica.Text = "Int.Assimétrica:"
        Me.Lbl_Interrupcao_Assimetrica.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Interrupcao_Assimetrica
        '
        Me.Txt_Ds_Interrupcao_Assimetrica.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Interrupcao_Assimetrica.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Interrupcao_Assimetrica.Enabled = False
        Me.Txt_Ds_Interrupcao_Assimetrica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Interrupcao_Assimetrica.Location = New System.Drawing.Point(487, 123)
        Me.Txt_Ds_Interrupcao_Assimetrica.MaxLength = 255
        Me.Txt_Ds_Interrupcao_Assimetrica.Name = "Txt_Ds_Interrupcao_Assimetrica"
        Me.Txt_Ds_Interrupcao_Assimetrica.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Interrupcao_Assimetrica.TabIndex = 49
        Me.Txt_Ds_Interrupcao_Assimetrica.TabStop = False
        '
        'Txt_Id_Interrupcao_Assimetrica
        '
        Me.Txt_Id_Interrupcao_Assimetrica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Interrupcao_Assimetrica.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Interrupcao_Assimetrica.MaxLength = 20
        Me.Txt_Id_Interrupcao_Assimetrica.Name = "Txt_Id_Interrupcao_Assimetrica"
        Me.Txt_Id_Interrupcao_Assimetrica.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Interrupcao_Assimetrica.TabIndex = 41
        Me.Txt_Id_Interrupcao_Assimetrica.Text = "0"
        Me.Txt_Id_Interrupcao_Assimetrica.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Corrente
        '
        Me.Lbl_Tipo_Corrente.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Corrente.AutoSize = True
        Me.Lbl_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Corrente.Location = New System.Drawing.Point(7, 98)
        Me.Lbl_Tipo_Corrente.Name = "Lbl_Tipo_Corrente"
        Me.Lbl_Tipo_Corrente.Size = New System.Drawing.Size(81, 15)
        Me.Lbl_Tipo_Corrente.TabIndex = 30
        Me.Lbl_Tipo_Corrente.Text = "Cor. Nom.(A):"
        Me.Lbl_Tipo_Corrente.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Tipo_Corrente
        '
        Me.Txt_Vl_Tipo_Corrente.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Corrente.Enabled = False
        Me.Txt_Vl_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Corrente.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Vl_Tipo_Corrente.MaxLength = 18
        Me.Txt_Vl_Tipo_Corrente.Name = "Txt_Vl_Tipo_Corrente"
        Me.Txt_Vl_Tipo_Corrente.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Corrente.TabIndex = 38
        Me.Txt_Vl_Tipo_Corrente.TabStop = False
        Me.Txt_Vl_Tipo_Corrente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Corrente
        '
        Me.Txt_Ds_Tipo_Corrente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Corrente.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Corrente.Enabled = False
        Me.Txt_Ds_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Corrente.Location = New System.Drawing.Point(487, 94)
        Me.Txt_Ds_Tipo_Corrente.MaxLength = 255
        Me.Txt_Ds_Tipo_Corrente.Name = "Txt_Ds_Tipo_Corrente"
        Me.Txt_Ds_Tipo_Corrente.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Tipo_Corrente.TabIndex = 39
        Me.Txt_Ds_Tipo_Corrente.TabStop = False
        '
        'Txt_Id_Tipo_Corrente
        '
        Me.Txt_Id_Tipo_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Corrente.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Tipo_Corrente.MaxLength = 20
        Me.Txt_Id_Tipo_Corrente.Name = "Txt_Id_Tipo_Corrente"
        Me.Txt_Id_Tipo_Corrente.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Corrente.TabIndex = 31
        Me.Txt_Id_Tipo_Corrente.Text = "0"
        Me.Txt_Id_Tipo_Corrente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Enabled = False
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.MaxLength = 5
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Name = "Txt_Sg_Tipo_Capacidade_Elo_Fusivel"
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(61, 23)
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel.TabIndex = 28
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
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(7, 69)
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.Name = "Lbl_Tipo_Capacidade_Elo_Fusivel"
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(65, 15)
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.TabIndex = 20
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.Text = "Elo Fusível:"
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Enabled = False
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(447, 65)
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.MaxLength = 255
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Name = "Txt_Ds_Tipo_Capacidade_Elo_Fusivel"
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(495, 23)
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.TabIndex = 29
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel.TabStop = False
        '
        'Txt_Id_Tipo_Capacidade_Elo_Fusivel
        '
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.MaxLength = 20
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.Name = "Txt_Id_Tipo_Capacidade_Elo_Fusivel"
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.TabIndex = 21
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.Text = "0"
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Meio_Isolante
        '
        Me.Txt_Sg_Tipo_Meio_Isolante.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Meio_Isolante.Enabled = False
        Me.Txt_Sg_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Meio_Isolante.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Tipo_Meio_Isolante.MaxLength = 2
        Me.Txt_Sg_Tipo_Meio_Isolante.Name = "Txt_Sg_Tipo_Meio_Isolante"
        Me.Txt_Sg_Tipo_Meio_Isolante.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Tipo_Meio_Isolante.TabIndex = 18
        Me.Txt_Sg_Tipo_Meio_Isolante.TabStop = False
        Me.Txt_Sg_Tipo_Meio_Isolante.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Meio_Isolante
        '
        Me.Lbl_Tipo_Meio_Isolante.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Meio_Isolante.AutoSize = True
        Me.Lbl_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Meio_Isolante.Location = New System.Drawing.Point(7, 40)
        Me.Lbl_Tipo_Meio_Isolante.Name = "Lbl_Tipo_Meio_Isolante"
        Me.Lbl_Tipo_Meio_Isolante.Size = New System.Drawing.Size(81, 15)
        Me.Lbl_Tipo_Meio_Isolante.TabIndex = 10
        Me.Lbl_Tipo_Meio_Isolante.Text = "Meio Isolante:"
        Me.Lbl_Tipo_Meio_Isolante.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Meio_Isolante
        '
        Me.Txt_Ds_Tipo_Meio_Isolante.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Meio_Isolante.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Meio_Isolante.Enabled = False
        Me.Txt_Ds_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Meio_Isolante.Location = New System.Drawing.Point(419, 36)
        Me.Txt_Ds_Tipo_Meio_Isolante.MaxLength = 255
        Me.Txt_Ds_Tipo_Meio_Isolante.Name = "Txt_Ds_Tipo_Meio_Isolante"
        Me.Txt_Ds_Tipo_Meio_Isolante.Size = New System.Drawing.Size(523, 23)
        Me.Txt_Ds_Tipo_Meio_Isolante.TabIndex = 19
        Me.Txt_Ds_Tipo_Meio_Isolante.TabStop = False
        '
        'Txt_Id_Tipo_Meio_Isolante
        '
        Me.Txt_Id_Tipo_Meio_Isolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Meio_Isolante.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Tipo_Meio_Isolante.MaxLength = 20
        Me.Txt_Id_Tipo_Meio_Isolante.Name = "Txt_Id_Tipo_Meio_Isolante"
        Me.Txt_Id_Tipo_Meio_Isolante.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Meio_Isolante.TabIndex = 11
        Me.Txt_Id_Tipo_Meio_Isolante.Text = "0"
        Me.Txt_Id_Tipo_Meio_Isolante.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Tipo_Classe_Tensao
        '
        Me.Txt_Vl_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Classe_Tensao.Enabled = False
        Me.Txt_Vl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Vl_Tipo_Classe_Tensao.MaxLength = 18
        Me.Txt_Vl_Tipo_Classe_Tensao.Name = "Txt_Vl_Tipo_Classe_Tensao"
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
        Me.Txt_Ds_Tipo_Classe_Tensao.Enabled = False
        Me.Txt_Ds_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Classe_Tensao.Location = New System.Drawing.Point(487, 7)
        Me.Txt_Ds_Tipo_Classe_Tensao.MaxLength = 255
        Me.Txt_Ds_Tipo_Classe_Tensao.Name = "Txt_Ds_Tipo_Classe_Tensao"
        Me.Txt_Ds_Tipo_Classe_Tensao.Size = New System.Drawing.Size(455, 23)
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
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_In_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Conjunto)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Un_Transformador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Conjunto_Eletrico)
    End Sub

End Class
