Partial Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Nivel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Qt_Fases)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Qt_Fios)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Dtp_Dt_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Qt_Fases)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Nivel_Poste)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Nivel_Poste)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Qt_Fios)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Comprimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Fase_Conexao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Jumper_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Jumper_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Jumper_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Jumper_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Jumper_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Jumper_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Jumper_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Jumper_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Jumper_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Jumper_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Natureza_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Natureza_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Natureza_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Natureza_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Natureza_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Natureza_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Natureza_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Natureza_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Natureza_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Natureza_Segmento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Vl_Total_Comprimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Total_Comprimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Distancia)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Vl_Total_Kg_Neutro)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Vl_Total_Kg_Fase)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(957, 273)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Txt_Distancia
        '
        Me.Txt_Distancia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Distancia.Location = New System.Drawing.Point(317, 239)
        Me.Txt_Distancia.MaxLength = 17
        Me.Txt_Distancia.Name = "Txt_Distancia"
        Me.Txt_Distancia.ReadOnly = True
        Me.Txt_Distancia.Size = New System.Drawing.Size(99, 23)
        Me.Txt_Distancia.TabIndex = 81
        Me.Txt_Distancia.TabStop = False
        Me.Txt_Distancia.Text = "0,00000"
        Me.Txt_Distancia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Dt_Alteracao
        '
        Me.Lbl_Dt_Alteracao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Alteracao.AutoSize = True
        Me.Lbl_Dt_Alteracao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Alteracao.Location = New System.Drawing.Point(792, 243)
        Me.Lbl_Dt_Alteracao.Name = "Lbl_Dt_Alteracao"
        Me.Lbl_Dt_Alteracao.Size = New System.Drawing.Size(60, 15)
        Me.Lbl_Dt_Alteracao.TabIndex = 94
        Me.Lbl_Dt_Alteracao.Text = "Alteração:"
        Me.Lbl_Dt_Alteracao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Alteracao
        '
        Me.Dtp_Dt_Alteracao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Alteracao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Alteracao.Location = New System.Drawing.Point(856, 239)
        Me.Dtp_Dt_Alteracao.Name = "Dtp_Dt_Alteracao"
        Me.Dtp_Dt_Alteracao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Alteracao.TabIndex = 95
        '
        'Txt_Vl_Total_Kg_Neutro
        '
        Me.Txt_Vl_Total_Kg_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Neutro.Location = New System.Drawing.Point(317, 210)
        Me.Txt_Vl_Total_Kg_Neutro.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Neutro.Name = "Txt_Vl_Total_Kg_Neutro"
        Me.Txt_Vl_Total_Kg_Neutro.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Neutro.Size = New System.Drawing.Size(99, 23)
        Me.Txt_Vl_Total_Kg_Neutro.TabIndex = 79
        Me.Txt_Vl_Total_Kg_Neutro.TabStop = False
        Me.Txt_Vl_Total_Kg_Neutro.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Total_Kg_Fase
        '
        Me.Txt_Vl_Total_Kg_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Fase.Location = New System.Drawing.Point(317, 181)
        Me.Txt_Vl_Total_Kg_Fase.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Fase.Name = "Txt_Vl_Total_Kg_Fase"
        Me.Txt_Vl_Total_Kg_Fase.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Fase.Size = New System.Drawing.Size(99, 23)
        Me.Txt_Vl_Total_Kg_Fase.TabIndex = 77
        Me.Txt_Vl_Total_Kg_Fase.TabStop = False
        Me.Txt_Vl_Total_Kg_Fase.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Comprimento_Extra
        '
        Me.Lbl_Vl_Comprimento_Extra.AutoSize = True
        Me.Lbl_Vl_Comprimento_Extra.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Comprimento_Extra.Location = New System.Drawing.Point(7, 214)
        Me.Lbl_Vl_Comprimento_Extra.Name = "Lbl_Vl_Comprimento_Extra"
        Me.Lbl_Vl_Comprimento_Extra.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Vl_Comprimento_Extra.TabIndex = 72
        Me.Lbl_Vl_Comprimento_Extra.Text = "Comp.Extra:"
        Me.Lbl_Vl_Comprimento_Extra.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Comprimento_Extra
        '
        Me.Txt_Vl_Comprimento_Extra.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Comprimento_Extra.Location = New System.Drawing.Point(104, 210)
        Me.Txt_Vl_Comprimento_Extra.MaxLength = 17
        Me.Txt_Vl_Comprimento_Extra.Name = "Txt_Vl_Comprimento_Extra"
        Me.Txt_Vl_Comprimento_Extra.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Comprimento_Extra.TabIndex = 73
        Me.Txt_Vl_Comprimento_Extra.Text = "0,00"
        Me.Txt_Vl_Comprimento_Extra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Trecho_Segmento
        '
        Me.Txt_Sg_Tipo_Trecho_Segmento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Trecho_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Tipo_Trecho_Segmento.MaxLength = 2
        Me.Txt_Sg_Tipo_Trecho_Segmento.Name = "Txt_Sg_Tipo_Trecho_Segmento"
        Me.Txt_Sg_Tipo_Trecho_Segmento.ReadOnly = True
        Me.Txt_Sg_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(48, 23)
        Me.Txt_Sg_Tipo_Trecho_Segmento.TabIndex = 8
        Me.Txt_Sg_Tipo_Trecho_Segmento.TabStop = False
        Me.Txt_Sg_Tipo_Trecho_Segmento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Trecho_Segmento
        '
        Me.Txt_Ds_Tipo_Trecho_Segmento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Trecho_Segmento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Trecho_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(427, 7)
        Me.Txt_Ds_Tipo_Trecho_Segmento.MaxLength = 255
        Me.Txt_Ds_Tipo_Trecho_Segmento.Name = "Txt_Ds_Tipo_Trecho_Segmento"
        Me.Txt_Ds_Tipo_Trecho_Segmento.ReadOnly = True
        Me.Txt_Ds_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(524, 23)
        Me.Txt_Ds_Tipo_Trecho_Segmento.TabIndex = 9
        Me.Txt_Ds_Tipo_Trecho_Segmento.TabStop = False
        '
        'Txt_Id_Tipo_Trecho_Segmento
        '
        Me.Txt_Id_Tipo_Trecho_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Tipo_Trecho_Segmento.MaxLength = 20
        Me.Txt_Id_Tipo_Trecho_Segmento.Name = "Txt_Id_Tipo_Trecho_Segmento"
        Me.Txt_Id_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Trecho_Segmento.TabIndex = 1
        Me.Txt_Id_Tipo_Trecho_Segmento.Text = "0"
        Me.Txt_Id_Tipo_Trecho_Segmento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Trecho_Segmento
        '
        Me.Lbl_Tipo_Trecho_Segmento.AutoSize = True
        Me.Lbl_Tipo_Trecho_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(7, 10)
        Me.Lbl_Tipo_Trecho_Segmento.Name = "Lbl_Tipo_Trecho_Segmento"
        Me.Lbl_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(87, 15)
        Me.Lbl_Tipo_Trecho_Segmento.TabIndex = 0
        Me.Lbl_Tipo_Trecho_Segmento.Text = "Tipo de Trecho:"
        Me.Lbl_Tipo_Trecho_Segmento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Tipo_Instalacao
        '
        Me.Txt_Sg_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Instalacao.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Sg_Tipo_Instalacao.MaxLength = 15
        Me.Txt_Sg_Tipo_Instalacao.Name = "Txt_Sg_Tipo_Instalacao"
        Me.Txt_Sg_Tipo_Instalacao.ReadOnly = True
        Me.Txt_Sg_Tipo_Instalacao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Instalacao.TabIndex = 68
        Me.Txt_Sg_Tipo_Instalacao.TabStop = False
        Me.Txt_Sg_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Instalacao
        '
        Me.Lbl_Tipo_Instalacao.AutoSize = True
        Me.Lbl_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Instalacao.Location = New System.Drawing.Point(7, 155)
        Me.Lbl_Tipo_Instalacao.Name = "Lbl_Tipo_Instalacao"
        Me.Lbl_Tipo_Instalacao.Size = New System.Drawing.Size(89, 15)
        Me.Lbl_Tipo_Instalacao.TabIndex = 60
        Me.Lbl_Tipo_Instalacao.Text = "Tipo Instalação:"
        Me.Lbl_Tipo_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Instalacao
        '
        Me.Txt_Ds_Tipo_Instalacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Instalacao.Location = New System.Drawing.Point(480, 152)
        Me.Txt_Ds_Tipo_Instalacao.MaxLength = 255
        Me.Txt_Ds_Tipo_Instalacao.Name = "Txt_Ds_Tipo_Instalacao"
        Me.Txt_Ds_Tipo_Instalacao.ReadOnly = True
        Me.Txt_Ds_Tipo_Instalacao.Size = New System.Drawing.Size(471, 23)
        Me.Txt_Ds_Tipo_Instalacao.TabIndex = 69
        Me.Txt_Ds_Tipo_Instalacao.TabStop = False
        '
        'Txt_Id_Tipo_Instalacao
        '
        Me.Txt_Id_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Instalacao.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Tipo_Instalacao.MaxLength = 20
        Me.Txt_Id_Tipo_Instalacao.Name = "Txt_Id_Tipo_Instalacao"
        Me.Txt_Id_Tipo_Instalacao.ReadOnly = True
        Me.Txt_Id_Tipo_Instalacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Instalacao.TabIndex = 61
        Me.Txt_Id_Tipo_Instalacao.TabStop = False
        Me.Txt_Id_Tipo_Instalacao.Text = "0"
        Me.Txt_Id_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Fases_Polos
        '
        Me.Txt_Sg_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fases_Polos.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Sg_Tipo_Fases_Polos.MaxLength = 1
        Me.Txt_Sg_Tipo_Fases_Polos.Name = "Txt_Sg_Tipo_Fases_Polos"
        Me.Txt_Sg_Tipo_Fases_Polos.ReadOnly = True
        Me.Txt_Sg_Tipo_Fases_Polos.Size = New System.Drawing.Size(48, 23)
        Me.Txt_Sg_Tipo_Fases_Polos.TabIndex = 52
        Me.Txt_Sg_Tipo_Fases_Polos.TabStop = False
        Me.Txt_Sg_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Fases_Polos
        '
        Me.Lbl_Tipo_Fases_Polos.AutoSize = True
        Me.Lbl_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Fases_Polos.Location = New System.Drawing.Point(7, 127)
        Me.Lbl_Tipo_Fases_Polos.Name = "Lbl_Tipo_Fases_Polos"
        Me.Lbl_Tipo_Fases_Polos.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Tipo_Fases_Polos.TabIndex = 44
        Me.Lbl_Tipo_Fases_Polos.Text = "Fases/Polos:"
        Me.Lbl_Tipo_Fases_Polos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Fases_Polos
        '
        Me.Txt_Ds_Tipo_Fases_Polos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fases_Polos.Location = New System.Drawing.Point(427, 123)
        Me.Txt_Ds_Tipo_Fases_Polos.MaxLength = 255
        Me.Txt_Ds_Tipo_Fases_Polos.Name = "Txt_Ds_Tipo_Fases_Polos"
        Me.Txt_Ds_Tipo_Fases_Polos.ReadOnly = True
        Me.Txt_Ds_Tipo_Fases_Polos.Size = New System.Drawing.Size(343, 23)
        Me.Txt_Ds_Tipo_Fases_Polos.TabIndex = 53
        Me.Txt_Ds_Tipo_Fases_Polos.TabStop = False
        '
        'Txt_Id_Tipo_Fases_Polos
        '
        Me.Txt_Id_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fases_Polos.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Tipo_Fases_Polos.MaxLength = 20
        Me.Txt_Id_Tipo_Fases_Polos.Name = "Txt_Id_Tipo_Fases_Polos"
        Me.Txt_Id_Tipo_Fases_Polos.ReadOnly = True
        Me.Txt_Id_Tipo_Fases_Polos.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fases_Polos.TabIndex = 45
        Me.Txt_Id_Tipo_Fases_Polos.TabStop = False
        Me.Txt_Id_Tipo_Fases_Polos.Text = "0"
        Me.Txt_Id_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Dt_Retirado
        '
        Me.Lbl_Dt_Retirado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirado.AutoSize = True
        Me.Lbl_Dt_Retirado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirado.Location = New System.Drawing.Point(792, 214)
        Me.Lbl_Dt_Retirado.Name = "Lbl_Dt_Retirado"
        Me.Lbl_Dt_Retirado.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Dt_Retirado.TabIndex = 92
        Me.Lbl_Dt_Retirado.Text = "Retirado:"
        Me.Lbl_Dt_Retirado.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Nivel
        '
        Me.Lbl_Nivel.AutoSize = True
        Me.Lbl_Nivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Nivel.Location = New System.Drawing.Point(422, 185)
        Me.Lbl_Nivel.Name = "Lbl_Nivel"
        Me.Lbl_Nivel.Size = New System.Drawing.Size(37, 15)
        Me.Lbl_Nivel.TabIndex = 82
        Me.Lbl_Nivel.Text = "Nível:"
        Me.Lbl_Nivel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Retirado
        '
        Me.Dtp_Dt_Retirado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Retirado.Enabled = False
        Me.Dtp_Dt_Retirado.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Retirado.Location = New System.Drawing.Point(856, 210)
        Me.Dtp_Dt_Retirado.Name = "Dtp_Dt_Retirado"
        Me.Dtp_Dt_Retirado.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Retirado.TabIndex = 93
        Me.Dtp_Dt_Retirado.TabStop = False
        '
        'Chk_Energizada
        '
        Me.Chk_Energizada.AutoSize = True
        Me.Chk_Energizada.Enabled = False
        Me.Chk_Energizada.Location = New System.Drawing.Point(656, 212)
        Me.Chk_Energizada.Name = "Chk_Energizada"
        Me.Chk_Energizada.Size = New System.Drawing.Size(83, 19)
        Me.Chk_Energizada.TabIndex = 89
        Me.Chk_Energizada.TabStop = False
        Me.Chk_Energizada.Text = "Energizada"
        Me.Chk_Energizada.UseVisualStyleBackColor = True
        '
        'Lbl_Dt_Instalacao
        '
        Me.Lbl_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao.AutoSize = True
        Me.Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao.Location = New System.Drawing.Point(792, 185)
        Me.Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
        Me.Lbl_Dt_Instalacao.Size = New System.Drawing.Size(58, 15)
        Me.Lbl_Dt_Instalacao.TabIndex = 90
        Me.Lbl_Dt_Instalacao.Text = "Intalação:"
        Me.Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Chk_Espacador
        '
        Me.Chk_Espacador.AutoSize = True
        Me.Chk_Espacador.Location = New System.Drawing.Point(656, 183)
        Me.Chk_Espacador.Name = "Chk_Espacador"
        Me.Chk_Espacador.Size = New System.Drawing.Size(80, 19)
        Me.Chk_Espacador.TabIndex = 88
        Me.Chk_Espacador.Text = "Espaçador"
        Me.Chk_Espacador.UseVisualStyleBackColor = True
        '
        'Txt_Nivel
        '
        Me.Txt_Nivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nivel.Location = New System.Drawing.Point(491, 181)
        Me.Txt_Nivel.MaxLength = 11
        Me.Txt_Nivel.Name = "Txt_Nivel"
        Me.Txt_Nivel.Size = New System.Drawing.Size(82, 23)
        Me.Txt_Nivel.TabIndex = 83
        Me.Txt_Nivel.Text = "0"
        Me.Txt_Nivel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Dtp_Dt_Instalacao
        '
        Me.Dtp_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Instalacao.Enabled = False
        Me.Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Instalacao.Location = New System.Drawing.Point(856, 181)
        Me.Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
        Me.Dtp_Dt_Instalacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Instalacao.TabIndex = 91
        Me.Dtp_Dt_Instalacao.TabStop = False
        '
        'Lbl_Nivel_Poste
        '
        Me.Lbl_Nivel_Poste.AutoSize = True
        Me.Lbl_Nivel_Poste.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Nivel_Poste.Location = New System.Drawing.Point(422, 214)
        Me.Lbl_Nivel_Poste.Name = "Lbl_Nivel_Poste"
        Me.Lbl_Nivel_Poste.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Nivel_Poste.TabIndex = 84
        Me.Lbl_Nivel_Poste.Text = "Nível Poste:"
        Me.Lbl_Nivel_Poste.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Nivel_Poste
        '
        Me.Txt_Nivel_Poste.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nivel_Poste.Location = New System.Drawing.Point(491, 210)
        Me.Txt_Nivel_Poste.MaxLength = 11
        Me.Txt_Nivel_Poste.Name = "Txt_Nivel_Poste"
        Me.Txt_Nivel_Poste.Size = New System.Drawing.Size(82, 23)
        Me.Txt_Nivel_Poste.TabIndex = 85
        Me.Txt_Nivel_Poste.Text = "0"
        Me.Txt_Nivel_Poste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Total_Comprimento
        '
        Me.Lbl_Vl_Total_Comprimento.AutoSize = True
        Me.Lbl_Vl_Total_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Comprimento.Location = New System.Drawing.Point(7, 243)
        Me.Lbl_Vl_Total_Comprimento.Name = "Lbl_Vl_Total_Comprimento"
        Me.Lbl_Vl_Total_Comprimento.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Vl_Total_Comprimento.TabIndex = 74
        Me.Lbl_Vl_Total_Comprimento.Text = "Comp.Total:"
        Me.Lbl_Vl_Total_Comprimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Total_Comprimento
        '
        Me.Txt_Vl_Total_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Comprimento.Location = New System.Drawing.Point(104, 239)
        Me.Txt_Vl_Total_Comprimento.MaxLength = 17
        Me.Txt_Vl_Total_Comprimento.Name = "Txt_Vl_Total_Comprimento"
        Me.Txt_Vl_Total_Comprimento.ReadOnly = True
        Me.Txt_Vl_Total_Comprimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Total_Comprimento.TabIndex = 75
        Me.Txt_Vl_Total_Comprimento.TabStop = False
        Me.Txt_Vl_Total_Comprimento.Text = "0,00"
        Me.Txt_Vl_Total_Comprimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Distancia
        '
        Me.Lbl_Distancia.AutoSize = True
        Me.Lbl_Distancia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Distancia.Location = New System.Drawing.Point(238, 243)
        Me.Lbl_Distancia.Name = "Lbl_Distancia"
        Me.Lbl_Distancia.Size = New System.Drawing.Size(75, 15)
        Me.Lbl_Distancia.TabIndex = 80
        Me.Lbl_Distancia.Text = "Distância XY:"
        Me.Lbl_Distancia.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Total_Kg_Neutro
        '
        Me.Lbl_Vl_Total_Kg_Neutro.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Neutro.Location = New System.Drawing.Point(238, 214)
        Me.Lbl_Vl_Total_Kg_Neutro.Name = "Lbl_Vl_Total_Kg_Neutro"
        Me.Lbl_Vl_Total_Kg_Neutro.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Vl_Total_Kg_Neutro.TabIndex = 78
        Me.Lbl_Vl_Total_Kg_Neutro.Text = "Neutro(Kg):"
        Me.Lbl_Vl_Total_Kg_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Total_Kg_Fase
        '
        Me.Lbl_Vl_Total_Kg_Fase.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Fase.Location = New System.Drawing.Point(238, 185)
        Me.Lbl_Vl_Total_Kg_Fase.Name = "Lbl_Vl_Total_Kg_Fase"
        Me.Lbl_Vl_Total_Kg_Fase.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Vl_Total_Kg_Fase.TabIndex = 76
        Me.Lbl_Vl_Total_Kg_Fase.Text = "Fase(Kg):"
        Me.Lbl_Vl_Total_Kg_Fase.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados_Tpg_Coordenadas
        '
        Me.Tcl_Dados_Tpg_Coordenadas.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Deslocamento)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Posicao_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Posicao_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Sg_Ponto_Notavel_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Ponto_Notavel_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_S_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_S_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Ds_Ponto_Notavel_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_S_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Id_Ponto_Notavel_2)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_S_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Posicao_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Posicao_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Sg_Ponto_Notavel_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Ponto_Notavel_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Ds_Ponto_Notavel_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Id_Ponto_Notavel_1)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_F_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_F_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_F_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_F_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Carga)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Fonte)
        Me.Tcl_Dados_Tpg_Coordenadas.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Coordenadas.Name = "Tcl_Dados_Tpg_Coordenadas"
        Me.Tcl_Dados_Tpg_Coordenadas.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Coordenadas.Size = New System.Drawing.Size(957, 273)
        Me.Tcl_Dados_Tpg_Coordenadas.TabIndex = 3
        Me.Tcl_Dados_Tpg_Coordenadas.Text = "Coordenadas"
        '
        'Lbl_Posicao_2
        '
        Me.Lbl_Posicao_2.AutoSize = True
        Me.Lbl_Posicao_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao_2.Location = New System.Drawing.Point(232, 173)
        Me.Lbl_Posicao_2.Name = "Lbl_Posicao_2"
        Me.Lbl_Posicao_2.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao_2.TabIndex = 18
        Me.Lbl_Posicao_2.Text = "Posição:"
        Me.Lbl_Posicao_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Posicao_2
        '
        Me.Txt_Posicao_2.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Posicao_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Posicao_2.Location = New System.Drawing.Point(289, 169)
        Me.Txt_Posicao_2.MaxLength = 20
        Me.Txt_Posicao_2.Name = "Txt_Posicao_2"
        Me.Txt_Posicao_2.Size = New System.Drawing.Size(77, 23)
        Me.Txt_Posicao_2.TabIndex = 19
        Me.Txt_Posicao_2.Text = "0"
        Me.Txt_Posicao_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Ponto_Notavel_2
        '
        Me.Txt_Sg_Ponto_Notavel_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Ponto_Notavel_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Ponto_Notavel_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ponto_Notavel_2.Location = New System.Drawing.Point(372, 169)
        Me.Txt_Sg_Ponto_Notavel_2.MaxLength = 20
        Me.Txt_Sg_Ponto_Notavel_2.Name = "Txt_Sg_Ponto_Notavel_2"
        Me.Txt_Sg_Ponto_Notavel_2.ReadOnly = True
        Me.Txt_Sg_Ponto_Notavel_2.Size = New System.Drawing.Size(579, 23)
        Me.Txt_Sg_Ponto_Notavel_2.TabIndex = 20
        Me.Txt_Sg_Ponto_Notavel_2.TabStop = False
        Me.Txt_Sg_Ponto_Notavel_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ponto_Notavel_2
        '
        Me.Lbl_Ponto_Notavel_2.AutoSize = True
        Me.Lbl_Ponto_Notavel_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ponto_Notavel_2.Location = New System.Drawing.Point(6, 173)
        Me.Lbl_Ponto_Notavel_2.Name = "Lbl_Ponto_Notavel_2"
        Me.Lbl_Ponto_Notavel_2.Size = New System.Drawing.Size(86, 15)
        Me.Lbl_Ponto_Notavel_2.TabIndex = 16
        Me.Lbl_Ponto_Notavel_2.Text = "Ponto Notável:"
        Me.Lbl_Ponto_Notavel_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_S_Nox
        '
        Me.Txt_S_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_S_Nox.Location = New System.Drawing.Point(112, 140)
        Me.Txt_S_Nox.MaxLength = 20
        Me.Txt_S_Nox.Name = "Txt_S_Nox"
        Me.Txt_S_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_S_Nox.TabIndex = 13
        Me.Txt_S_Nox.Text = "0.000"
        Me.Txt_S_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_S_Nox
        '
        Me.Lbl_S_Nox.AutoSize = True
        Me.Lbl_S_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_S_Nox.Location = New System.Drawing.Point(89, 144)
        Me.Lbl_S_Nox.Name = "Lbl_S_Nox"
        Me.Lbl_S_Nox.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_S_Nox.TabIndex = 12
        Me.Lbl_S_Nox.Text = "X:"
        Me.Lbl_S_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Ponto_Notavel_2
        '
        Me.Txt_Ds_Ponto_Notavel_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Ponto_Notavel_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Ponto_Notavel_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Ds_Ponto_Notavel_2.Location = New System.Drawing.Point(6, 198)
        Me.Txt_Ds_Ponto_Notavel_2.MaxLength = 255
        Me.Txt_Ds_Ponto_Notavel_2.Multiline = True
        Me.Txt_Ds_Ponto_Notavel_2.Name = "Txt_Ds_Ponto_Notavel_2"
        Me.Txt_Ds_Ponto_Notavel_2.ReadOnly = True
        Me.Txt_Ds_Ponto_Notavel_2.Size = New System.Drawing.Size(945, 69)
        Me.Txt_Ds_Ponto_Notavel_2.TabIndex = 21
        Me.Txt_Ds_Ponto_Notavel_2.TabStop = False
        '
        'Txt_S_Noy
        '
        Me.Txt_S_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_S_Noy.Location = New System.Drawing.Point(255, 140)
        Me.Txt_S_Noy.MaxLength = 20
        Me.Txt_S_Noy.Name = "Txt_S_Noy"
        Me.Txt_S_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_S_Noy.TabIndex = 15
        Me.Txt_S_Noy.Text = "0.000"
        Me.Txt_S_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Ponto_Notavel_2
        '
        Me.Txt_Id_Ponto_Notavel_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Ponto_Notavel_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ponto_Notavel_2.Location = New System.Drawing.Point(112, 169)
        Me.Txt_Id_Ponto_Notavel_2.MaxLength = 20
        Me.Txt_Id_Ponto_Notavel_2.Name = "Txt_Id_Ponto_Notavel_2"
        Me.Txt_Id_Ponto_Notavel_2.ReadOnly = True
        Me.Txt_Id_Ponto_Notavel_2.Size = New System.Drawing.Size(111, 23)
        Me.Txt_Id_Ponto_Notavel_2.TabIndex = 17
        Me.Txt_Id_Ponto_Notavel_2.TabStop = False
        Me.Txt_Id_Ponto_Notavel_2.Text = "0"
        Me.Txt_Id_Ponto_Notavel_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_S_Noy
        '
        Me.Lbl_S_Noy.AutoSize = True
        Me.Lbl_S_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_S_Noy.Location = New System.Drawing.Point(232, 144)
        Me.Lbl_S_Noy.Name = "Lbl_S_Noy"
        Me.Lbl_S_Noy.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_S_Noy.TabIndex = 14
        Me.Lbl_S_Noy.Text = "Y:"
        Me.Lbl_S_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Posicao_1
        '
        Me.Lbl_Posicao_1.AutoSize = True
        Me.Lbl_Posicao_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao_1.Location = New System.Drawing.Point(232, 39)
        Me.Lbl_Posicao_1.Name = "Lbl_Posicao_1"
        Me.Lbl_Posicao_1.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao_1.TabIndex = 7
        Me.Lbl_Posicao_1.Text = "Posição:"
        Me.Lbl_Posicao_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Posicao_1
        '
        Me.Txt_Posicao_1.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Posicao_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Posicao_1.Location = New System.Drawing.Point(289, 35)
        Me.Txt_Posicao_1.MaxLength = 20
        Me.Txt_Posicao_1.Name = "Txt_Posicao_1"
        Me.Txt_Posicao_1.Size = New System.Drawing.Size(77, 23)
        Me.Txt_Posicao_1.TabIndex = 8
        Me.Txt_Posicao_1.Text = "0"
        Me.Txt_Posicao_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Ponto_Notavel_1
        '
        Me.Txt_Sg_Ponto_Notavel_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Ponto_Notavel_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Ponto_Notavel_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ponto_Notavel_1.Location = New System.Drawing.Point(372, 35)
        Me.Txt_Sg_Ponto_Notavel_1.MaxLength = 20
        Me.Txt_Sg_Ponto_Notavel_1.Name = "Txt_Sg_Ponto_Notavel_1"
        Me.Txt_Sg_Ponto_Notavel_1.ReadOnly = True
        Me.Txt_Sg_Ponto_Notavel_1.Size = New System.Drawing.Size(579, 23)
        Me.Txt_Sg_Ponto_Notavel_1.TabIndex = 9
        Me.Txt_Sg_Ponto_Notavel_1.TabStop = False
        Me.Txt_Sg_Ponto_Notavel_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ponto_Notavel_1
        '
        Me.Lbl_Ponto_Notavel_1.AutoSize = True
        Me.Lbl_Ponto_Notavel_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ponto_Notavel_1.Location = New System.Drawing.Point(6, 39)
        Me.Lbl_Ponto_Notavel_1.Name = "Lbl_Ponto_Notavel_1"
        Me.Lbl_Ponto_Notavel_1.Size = New System.Drawing.Size(86, 15)
        Me.Lbl_Ponto_Notavel_1.TabIndex = 5
        Me.Lbl_Ponto_Notavel_1.Text = "Ponto Notável:"
        Me.Lbl_Ponto_Notavel_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Ponto_Notavel_1
        '
        Me.Txt_Ds_Ponto_Notavel_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Ponto_Notavel_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Ponto_Notavel_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Ds_Ponto_Notavel_1.Location = New System.Drawing.Point(6, 64)
        Me.Txt_Ds_Ponto_Notavel_1.MaxLength = 255
        Me.Txt_Ds_Ponto_Notavel_1.Multiline = True
        Me.Txt_Ds_Ponto_Notavel_1.Name = "Txt_Ds_Ponto_Notavel_1"
        Me.Txt_Ds_Ponto_Notavel_1.ReadOnly = True
        Me.Txt_Ds_Ponto_Notavel_1.Size = New System.Drawing.Size(945, 69)
        Me.Txt_Ds_Ponto_Notavel_1.TabIndex = 10
        Me.Txt_Ds_Ponto_Notavel_1.TabStop = False
        '
        'Txt_Id_Ponto_Notavel_1
        '
        Me.Txt_Id_Ponto_Notavel_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Ponto_Notavel_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ponto_Notavel_1.Location = New System.Drawing.Point(112, 35)
        Me.Txt_Id_Ponto_Notavel_1.MaxLength = 20
        Me.Txt_Id_Ponto_Notavel_1.Name = "Txt_Id_Ponto_Notavel_1"
        Me.Txt_Id_Ponto_Notavel_1.ReadOnly = True
        Me.Txt_Id_Ponto_Notavel_1.Size = New System.Drawing.Size(111, 23)
        Me.Txt_Id_Ponto_Notavel_1.TabIndex = 6
        Me.Txt_Id_Ponto_Notavel_1.TabStop = False
        Me.Txt_Id_Ponto_Notavel_1.Text = "0"
        Me.Txt_Id_Ponto_Notavel_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_F_Nox
        '
        Me.Txt_F_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Nox.Location = New System.Drawing.Point(112, 6)
        Me.Txt_F_Nox.MaxLength = 20
        Me.Txt_F_Nox.Name = "Txt_F_Nox"
        Me.Txt_F_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_F_Nox.TabIndex = 2
        Me.Txt_F_Nox.Text = "0.000"
        Me.Txt_F_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_F_Nox
        '
        Me.Lbl_F_Nox.AutoSize = True
        Me.Lbl_F_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_F_Nox.Location = New System.Drawing.Point(89, 10)
        Me.Lbl_F_Nox.Name = "Lbl_F_Nox"
        Me.Lbl_F_Nox.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_F_Nox.TabIndex = 1
        Me.Lbl_F_Nox.Text = "X:"
        Me.Lbl_F_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_F_Noy
        '
        Me.Txt_F_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Noy.Location = New System.Drawing.Point(255, 6)
        Me.Txt_F_Noy.MaxLength = 20
        Me.Txt_F_Noy.Name = "Txt_F_Noy"
        Me.Txt_F_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_F_Noy.TabIndex = 4
        Me.Txt_F_Noy.Text = "0.000"
        Me.Txt_F_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_F_Noy
        '
        Me.Lbl_F_Noy.AutoSize = True
        Me.Lbl_F_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_F_Noy.Location = New System.Drawing.Point(232, 10)
        Me.Lbl_F_Noy.Name = "Lbl_F_Noy"
        Me.Lbl_F_Noy.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_F_Noy.TabIndex = 3
        Me.Lbl_F_Noy.Text = "Y:"
        Me.Lbl_F_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Pnl_Margin
        '
        Me.Pnl_Margin.Controls.Add(Me.Gbx_Dados)
        Me.Pnl_Margin.Controls.Add(Me.Tcl_Dados)
        Me.Pnl_Margin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Margin.Location = New System.Drawing.Point(0, 54)
        Me.Pnl_Margin.Name = "Pnl_Margin"
        Me.Pnl_Margin.Padding = New System.Windows.Forms.Padding(3)
        Me.Pnl_Margin.Size = New System.Drawing.Size(979, 425)
        Me.Pnl_Margin.TabIndex = 1
        '
        'Tsp_Barra_Opcoes_Tsb_Atualizar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Image = My.Resources.Resources.Refresh32x32
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Name = "Tsp_Barra_Opcoes_Tsb_Atualizar"
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Text = "&Atualizar"
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ToolTipText = "Atualizar (Alt + A ou F5)"
        '
        'Frm_Cadastro_Segmento_Baixa_Tensao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(979, 501)
        Me.Controls.Add(Me.Pnl_Margin)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(995, 540)
        Me.Name = "Frm_Cadastro_Segmento_Baixa_Tensao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Segmento de Baixa Tensão"
        Me.Tcl_Dados_Condutor_Tpg_Bitola.ResumeLayout(False)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.PerformLayout()
        Me.Tcl_Dados_Condutor_Tpg_Outros.ResumeLayout(False)
        Me.Gbx_Dados_Fator_Conversao.ResumeLayout(False)
        Me.Gbx_Dados_Fator_Conversao.PerformLayout()
        Me.Gbx_Dados_Tracao_Projeto.ResumeLayout(False)
        Me.Gbx_Dados_Tracao_Projeto.PerformLayout()
        Me.Gbx_Dados_Corrente.ResumeLayout(False)
        Me.Gbx_Dados_Corrente.PerformLayout()
        Me.Gbx_Dados_RN_XN_Neutro.ResumeLayout(False)
        Me.Gbx_Dados_RN_XN_Neutro.PerformLayout()
        Me.Gbx_Dados_R1_X1_Positiva.ResumeLayout(False)
        Me.Gbx_Dados_R1_X1_Positiva.PerformLayout()
        Me.Gbx_Dados_R0_X0_Zero.ResumeLayout(False)
        Me.Gbx_Dados_R0_X0_Zero.PerformLayout()
        Me.Tcl_Dados_Tpg_MCPSE.ResumeLayout(False)
        Me.Tlp_Mcpse.ResumeLayout(False)
        Me.Tlp_Mcpse_Atributos.ResumeLayout(False)
        Me.Pnl_Mcpse_Atributos_Neutro.ResumeLayout(False)
        Me.Pnl_Mcpse_Atributos_Neutro.PerformLayout()
        Me.Pnl_Mcpse_Atributos_Fase.ResumeLayout(False)
        Me.Pnl_Mcpse_Atributos_Fase.PerformLayout()
        Me.Pnl_Mcpse.ResumeLayout(False)
        Me.Pnl_Mcpse.PerformLayout()
        Me.Tcl_Dados_Tpg_Localizacao.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Localizacao.PerformLayout()
        Me.Tcl_Dados_Condutor.ResumeLayout(False)
        Me.Tcl_Dados_Condutor_Tpg_Material.ResumeLayout(False)
        Me.Tcl_Dados_Condutor_Tpg_Material.PerformLayout()
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.ResumeLayout(False)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Tcl_Dados_Tpg_Condutor.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Condutor.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.PerformLayout()
        Me.Tcl_Dados_Tpg_Coordenadas.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Coordenadas.PerformLayout()
        Me.Pnl_Margin.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
