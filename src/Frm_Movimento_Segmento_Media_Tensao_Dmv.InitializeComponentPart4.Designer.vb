Partial Class Frm_Movimento_Segmento_Media_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Txt_Ds_Segmento_Condutor_Old.Name = "Txt_Ds_Segmento_Condutor_Old"
        Me.Txt_Ds_Segmento_Condutor_Old.ReadOnly = True
        Me.Txt_Ds_Segmento_Condutor_Old.Size = New System.Drawing.Size(477, 23)
        Me.Txt_Ds_Segmento_Condutor_Old.TabIndex = 37
        Me.Txt_Ds_Segmento_Condutor_Old.TabStop = False
        '
        'Lbl_Segmento_Condutor_Old
        '
        Me.Lbl_Segmento_Condutor_Old.AutoSize = True
        Me.Lbl_Segmento_Condutor_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Segmento_Condutor_Old.Location = New System.Drawing.Point(6, 140)
        Me.Lbl_Segmento_Condutor_Old.Name = "Lbl_Segmento_Condutor_Old"
        Me.Lbl_Segmento_Condutor_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Segmento_Condutor_Old.TabIndex = 34
        Me.Lbl_Segmento_Condutor_Old.Text = "Tipo:"
        Me.Lbl_Segmento_Condutor_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Segmento_Condutor_Old
        '
        Me.Txt_Sg_Segmento_Condutor_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Segmento_Condutor_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Segmento_Condutor_Old.Location = New System.Drawing.Point(204, 136)
        Me.Txt_Sg_Segmento_Condutor_Old.MaxLength = 100
        Me.Txt_Sg_Segmento_Condutor_Old.Name = "Txt_Sg_Segmento_Condutor_Old"
        Me.Txt_Sg_Segmento_Condutor_Old.ReadOnly = True
        Me.Txt_Sg_Segmento_Condutor_Old.Size = New System.Drawing.Size(224, 23)
        Me.Txt_Sg_Segmento_Condutor_Old.TabIndex = 36
        Me.Txt_Sg_Segmento_Condutor_Old.TabStop = False
        Me.Txt_Sg_Segmento_Condutor_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Material_Almox_Fase_Old
        '
        Me.Lbl_Material_Almox_Fase_Old.AutoSize = True
        Me.Lbl_Material_Almox_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Fase_Old.Location = New System.Drawing.Point(6, 164)
        Me.Lbl_Material_Almox_Fase_Old.Name = "Lbl_Material_Almox_Fase_Old"
        Me.Lbl_Material_Almox_Fase_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Material_Almox_Fase_Old.TabIndex = 38
        Me.Lbl_Material_Almox_Fase_Old.Text = "Fase:"
        Me.Lbl_Material_Almox_Fase_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox_Fase_Old
        '
        Me.Txt_Ds_Material_Almox_Fase_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Fase_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Fase_Old.Location = New System.Drawing.Point(204, 160)
        Me.Txt_Ds_Material_Almox_Fase_Old.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Fase_Old.Name = "Txt_Ds_Material_Almox_Fase_Old"
        Me.Txt_Ds_Material_Almox_Fase_Old.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Fase_Old.Size = New System.Drawing.Size(606, 23)
        Me.Txt_Ds_Material_Almox_Fase_Old.TabIndex = 40
        Me.Txt_Ds_Material_Almox_Fase_Old.TabStop = False
        '
        'Txt_Id_Material_Almox_Fase_Old
        '
        Me.Txt_Id_Material_Almox_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Fase_Old.Location = New System.Drawing.Point(73, 160)
        Me.Txt_Id_Material_Almox_Fase_Old.MaxLength = 20
        Me.Txt_Id_Material_Almox_Fase_Old.Name = "Txt_Id_Material_Almox_Fase_Old"
        Me.Txt_Id_Material_Almox_Fase_Old.ReadOnly = True
        Me.Txt_Id_Material_Almox_Fase_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Fase_Old.TabIndex = 39
        Me.Txt_Id_Material_Almox_Fase_Old.TabStop = False
        Me.Txt_Id_Material_Almox_Fase_Old.Text = "0"
        Me.Txt_Id_Material_Almox_Fase_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Material_Almox_Neutro_Old
        '
        Me.Lbl_Material_Almox_Neutro_Old.AutoSize = True
        Me.Lbl_Material_Almox_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Neutro_Old.Location = New System.Drawing.Point(6, 188)
        Me.Lbl_Material_Almox_Neutro_Old.Name = "Lbl_Material_Almox_Neutro_Old"
        Me.Lbl_Material_Almox_Neutro_Old.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Material_Almox_Neutro_Old.TabIndex = 43
        Me.Lbl_Material_Almox_Neutro_Old.Text = "Neutro:"
        Me.Lbl_Material_Almox_Neutro_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox_Neutro_Old
        '
        Me.Txt_Ds_Material_Almox_Neutro_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Neutro_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Neutro_Old.Location = New System.Drawing.Point(204, 184)
        Me.Txt_Ds_Material_Almox_Neutro_Old.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Neutro_Old.Name = "Txt_Ds_Material_Almox_Neutro_Old"
        Me.Txt_Ds_Material_Almox_Neutro_Old.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Neutro_Old.Size = New System.Drawing.Size(606, 23)
        Me.Txt_Ds_Material_Almox_Neutro_Old.TabIndex = 45
        Me.Txt_Ds_Material_Almox_Neutro_Old.TabStop = False
        '
        'Txt_Id_Material_Almox_Neutro_Old
        '
        Me.Txt_Id_Material_Almox_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Neutro_Old.Location = New System.Drawing.Point(73, 184)
        Me.Txt_Id_Material_Almox_Neutro_Old.MaxLength = 20
        Me.Txt_Id_Material_Almox_Neutro_Old.Name = "Txt_Id_Material_Almox_Neutro_Old"
        Me.Txt_Id_Material_Almox_Neutro_Old.ReadOnly = True
        Me.Txt_Id_Material_Almox_Neutro_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Neutro_Old.TabIndex = 44
        Me.Txt_Id_Material_Almox_Neutro_Old.TabStop = False
        Me.Txt_Id_Material_Almox_Neutro_Old.Text = "0"
        Me.Txt_Id_Material_Almox_Neutro_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Sequencia_Os
        '
        Me.Lbl_Sequencia_Os.AutoSize = True
        Me.Lbl_Sequencia_Os.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sequencia_Os.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Sequencia_Os.Name = "Lbl_Sequencia_Os"
        Me.Lbl_Sequencia_Os.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Sequencia_Os.TabIndex = 0
        Me.Lbl_Sequencia_Os.Text = "Código:"
        Me.Lbl_Sequencia_Os.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Class_Comercial
        '
        Me.Txt_Class_Comercial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Class_Comercial.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Class_Comercial.Location = New System.Drawing.Point(328, 16)
        Me.Txt_Class_Comercial.MaxLength = 255
        Me.Txt_Class_Comercial.Name = "Txt_Class_Comercial"
        Me.Txt_Class_Comercial.ReadOnly = True
        Me.Txt_Class_Comercial.Size = New System.Drawing.Size(382, 23)
        Me.Txt_Class_Comercial.TabIndex = 4
        Me.Txt_Class_Comercial.TabStop = False
        '
        'Txt_Sequencia_Os
        '
        Me.Txt_Sequencia_Os.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sequencia_Os.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Sequencia_Os.MaxLength = 20
        Me.Txt_Sequencia_Os.Name = "Txt_Sequencia_Os"
        Me.Txt_Sequencia_Os.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Sequencia_Os.TabIndex = 1
        Me.Txt_Sequencia_Os.Text = "0"
        Me.Txt_Sequencia_Os.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Tpg_Laudo
        '
        Me.Tcl_Dados_Tpg_Laudo.AutoScroll = True
        Me.Tcl_Dados_Tpg_Laudo.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Laudo.Controls.Add(Me.Txt_Parecer)
        Me.Tcl_Dados_Tpg_Laudo.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Laudo.Name = "Tcl_Dados_Tpg_Laudo"
        Me.Tcl_Dados_Tpg_Laudo.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.Tcl_Dados_Tpg_Laudo.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Laudo.TabIndex = 3
        Me.Tcl_Dados_Tpg_Laudo.Text = "Laudo Técnico"
        '
        'Txt_Parecer
        '
        Me.Txt_Parecer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Parecer.Location = New System.Drawing.Point(6, 3)
        Me.Txt_Parecer.MaxLength = 255
        Me.Txt_Parecer.Multiline = True
        Me.Txt_Parecer.Name = "Txt_Parecer"
        Me.Txt_Parecer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Parecer.Size = New System.Drawing.Size(928, 555)
        Me.Txt_Parecer.TabIndex = 0
        Me.Txt_Parecer.TabStop = False
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(3, 646)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(948, 22)
        Me.Sts_Barra_Situacao.TabIndex = 2
        Me.Sts_Barra_Situacao.Text = "StatusStrip1"
        '
        'Sts_Barra_Situacao_Tssl_Data_Cadastro
        '
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Name = "Sts_Barra_Situacao_Tssl_Data_Cadastro"
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Size = New System.Drawing.Size(140, 17)
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Text = "Cadastrado em:__/__/____"
        '
        'Txt_Id_Sub_Os_Comercial
        '
        Me.Txt_Id_Sub_Os_Comercial.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Sub_Os_Comercial.Location = New System.Drawing.Point(301, 16)
        Me.Txt_Id_Sub_Os_Comercial.MaxLength = 20
        Me.Txt_Id_Sub_Os_Comercial.Name = "Txt_Id_Sub_Os_Comercial"
        Me.Txt_Id_Sub_Os_Comercial.ReadOnly = True
        Me.Txt_Id_Sub_Os_Comercial.Size = New System.Drawing.Size(26, 23)
        Me.Txt_Id_Sub_Os_Comercial.TabIndex = 3
        Me.Txt_Id_Sub_Os_Comercial.TabStop = False
        Me.Txt_Id_Sub_Os_Comercial.Text = "0"
        Me.Txt_Id_Sub_Os_Comercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Pat
        '
        Me.Txt_Ds_Pat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Pat.Location = New System.Drawing.Point(251, 16)
        Me.Txt_Ds_Pat.MaxLength = 255
        Me.Txt_Ds_Pat.Name = "Txt_Ds_Pat"
        Me.Txt_Ds_Pat.ReadOnly = True
        Me.Txt_Ds_Pat.Size = New System.Drawing.Size(459, 23)
        Me.Txt_Ds_Pat.TabIndex = 4
        Me.Txt_Ds_Pat.TabStop = False
        '
        'Gbx_Segmento_Media_Tensao_Retirar
        '
        Me.Gbx_Segmento_Media_Tensao_Retirar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Vl_Total_Kg_Fase_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Id_Situacao_Segmento_Media_Tensao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Sg_Situacao_Segmento_Media_Tensao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Situacao_Segmento_Media_Tensao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Ds_Situacao_Segmento_Media_Tensao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Vl_Fator_Conversao_Neutro_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Dt_Instalacao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Dt_Instalacao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Dt_Retirado_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Vl_Fator_Conversao_Fase_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Dt_Retirado_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Dtp_Dt_Retirada)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Sg_Segmento_Media_Tensao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Id_Segmento_Media_Tensao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Material_Almox_Neutro_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Material_Almox_Fase_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Ds_Material_Almox_Neutro_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Id_Segmento_Condutor_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Id_Material_Almox_Neutro_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Ds_Material_Almox_Fase_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Ds_Segmento_Condutor_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Id_Material_Almox_Fase_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Segmento_Condutor_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Sg_Segmento_Condutor_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Vl_Total_Kg_Neutro_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Pat_Det_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Id_Pat_Det_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Vl_Total_Comprimento_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Regiao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Vl_Comprimento_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Vl_Comprimento_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Id_Regiao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Qt_Fases_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Sg_Regiao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Ds_Regiao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Qt_Fios_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Sg_Segmento_Media_Tensao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Dt_Retirada)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Ds_Segmento_Media_Tensao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Ds_Segmento_Media_Tensao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Id_Segmento_Media_Tensao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Btn_Localiza_Segmento_Media_Tensao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Vl_Total_Comprimento_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Vl_Total_Kg_Fase_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Vl_Total_Kg_Neutro_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Qt_Fios_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Qt_Fases_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Vl_Fator_Conversao_Fase_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Vl_Fator_Conversao_Neutro_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Location = New System.Drawing.Point(6, 291)
        Me.Gbx_Segmento_Media_Tensao_Retirar.MinimumSize = New System.Drawing.Size(912, 236)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Name = "Gbx_Segmento_Media_Tensao_Retirar"
        Me.Gbx_Segmento_Media_Tensao_Retirar.Size = New System.Drawing.Size(912, 236)
        Me.Gbx_Segmento_Media_Tensao_Retirar.TabIndex = 5
        Me.Gbx_Segmento_Media_Tensao_Retirar.TabStop = False
        Me.Gbx_Segmento_Media_Tensao_Retirar.Text = "Segmento de Média Tensão - Retirar"
        '
        'Txt_Id_Situacao_Segmento_Media_Tensao_Old
        '
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_Old.Location = New System.Drawing.Point(73, 208)
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_Old.MaxLength = 20
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_Old.Name = "Txt_Id_Situacao_Segmento_Media_Tensao_Old"
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_Old.ReadOnly = True
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_Old.TabIndex = 49
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_Old.TabStop = False
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_Old.Text = "0"
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Situacao_Segmento_Media_Tensao_Old
        '
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_Old.Location = New System.Drawing.Point(204, 208)
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_Old.MaxLength = 2
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_Old.Name = "Txt_Sg_Situacao_Segmento_Media_Tensao_Old"
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_Old.ReadOnly = True
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_Old.Size = New System.Drawing.Size(39, 23)
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_Old.TabIndex = 50
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_Old.TabStop = False
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Situacao_Segmento_Media_Tensao_Old
        '
        Me.Lbl_Situacao_Segmento_Media_Tensao_Old.AutoSize = True
        Me.Lbl_Situacao_Segmento_Media_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Segmento_Media_Tensao_Old.Location = New System.Drawing.Point(6, 212)
        Me.Lbl_Situacao_Segmento_Media_Tensao_Old.Name = "Lbl_Situacao_Segmento_Media_Tensao_Old"
        Me.Lbl_Situacao_Segmento_Media_Tensao_Old.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Segmento_Media_Tensao_Old.TabIndex = 48
        Me.Lbl_Situacao_Segmento_Media_Tensao_Old.Text = "Situação:"
        Me.Lbl_Situacao_Segmento_Media_Tensao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Situacao_Segmento_Media_Tensao_Old
        '
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_Old.Location = New System.Drawing.Point(244, 208)
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_Old.MaxLength = 255
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_Old.Name = "Txt_Ds_Situacao_Segmento_Media_Tensao_Old"
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_Old.ReadOnly = True
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_Old.Size = New System.Drawing.Size(662, 23)
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_Old.TabIndex = 51
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_Old.TabStop = False
        '
        'Txt_Vl_Fator_Conversao_Neutro_Old
        '
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.Location = New System.Drawing.Point(845, 184)
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.MaxLength = 17
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.Name = "Txt_Vl_Fator_Conversao_Neutro_Old"
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.ReadOnly = True
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.Size = New System.Drawing.Size(61, 23)
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.TabIndex = 47
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.TabStop = False
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.Text = "0,00"
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Dt_Instalacao_Old
        '
        Me.Txt_Dt_Instalacao_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Instalacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Instalacao_Old.Location = New System.Drawing.Point(834, 64)
        Me.Txt_Dt_Instalacao_Old.MaxLength = 255
        Me.Txt_Dt_Instalacao_Old.Name = "Txt_Dt_Instalacao_Old"
        Me.Txt_Dt_Instalacao_Old.ReadOnly = True
        Me.Txt_Dt_Instalacao_Old.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Instalacao_Old.TabIndex = 16
        Me.Txt_Dt_Instalacao_Old.TabStop = False
        Me.Txt_Dt_Instalacao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Instalacao_Old
        '
        Me.Lbl_Dt_Instalacao_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao_Old.AutoSize = True
        Me.Lbl_Dt_Instalacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao_Old.Location = New System.Drawing.Point(744, 68)
        Me.Lbl_Dt_Instalacao_Old.Name = "Lbl_Dt_Instalacao_Old"
        Me.Lbl_Dt_Instalacao_Old.Size = New System.Drawing.Size(81, 15)
        Me.Lbl_Dt_Instalacao_Old.TabIndex = 15
        Me.Lbl_Dt_Instalacao_Old.Text = "Últ.Instalação:"
        Me.Lbl_Dt_Instalacao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Dt_Retirado_Old
        '
        Me.Txt_Dt_Retirado_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Retirado_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Retirado_Old.Location = New System.Drawing.Point(655, 64)
        Me.Txt_Dt_Retirado_Old.MaxLength = 255
        Me.Txt_Dt_Retirado_Old.Name = "Txt_Dt_Retirado_Old"
        Me.Txt_Dt_Retirado_Old.ReadOnly = True
        Me.Txt_Dt_Retirado_Old.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Retirado_Old.TabIndex = 14
        Me.Txt_Dt_Retirado_Old.TabStop = False
        Me.Txt_Dt_Retirado_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Vl_Fator_Conversao_Fase_Old
        '
        Me.Txt_Vl_Fator_Conversao_Fase_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vl_Fator_Conversao_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Fator_Conversao_Fase_Old.Location = New System.Drawing.Point(845, 160)
        Me.Txt_Vl_Fator_Conversao_Fase_Old.MaxLength = 17
        Me.Txt_Vl_Fator_Conversao_Fase_Old.Name = "Txt_Vl_Fator_Conversao_Fase_Old"
        Me.Txt_Vl_Fator_Conversao_Fase_Old.ReadOnly = True
        Me.Txt_Vl_Fator_Conversao_Fase_Old.Size = New System.Drawing.Size(61, 23)
        Me.Txt_Vl_Fator_Conversao_Fase_Old.TabIndex = 42
        Me.Txt_Vl_Fator_Conversao_Fase_Old.TabStop = False
        Me.Txt_Vl_Fator_Conversao_Fase_Old.Text = "0,00"
        Me.Txt_Vl_Fator_Conversao_Fase_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Dt_Retirado_Old
        '
        Me.Lbl_Dt_Retirado_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirado_Old.AutoSize = True
        Me.Lbl_Dt_Retirado_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirado_Old.Location = New System.Drawing.Point(578, 68)
        Me.Lbl_Dt_Retirado_Old.Name = "Lbl_Dt_Retirado_Old"
        Me.Lbl_Dt_Retirado_Old.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Dt_Retirado_Old.TabIndex = 13
        Me.Lbl_Dt_Retirado_Old.Text = "Últ.Retirada:"
        Me.Lbl_Dt_Retirado_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Retirada
        '
        Me.Dtp_Dt_Retirada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Retirada.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Retirada.Location = New System.Drawing.Point(811, 16)
        Me.Dtp_Dt_Retirada.Name = "Dtp_Dt_Retirada"
        Me.Dtp_Dt_Retirada.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Retirada.TabIndex = 6
        '
        'Txt_Sg_Segmento_Media_Tensao_Old
        '
        Me.Txt_Sg_Segmento_Media_Tensao_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Segmento_Media_Tensao_Old.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Sg_Segmento_Media_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Segmento_Media_Tensao_Old.Location = New System.Drawing.Point(288, 16)
        Me.Txt_Sg_Segmento_Media_Tensao_Old.MaxLength = 30
        Me.Txt_Sg_Segmento_Media_Tensao_Old.Name = "Txt_Sg_Segmento_Media_Tensao_Old"
        Me.Txt_Sg_Segmento_Media_Tensao_Old.ReadOnly = True
        Me.Txt_Sg_Segmento_Media_Tensao_Old.Size = New System.Drawing.Size(422, 23)
        Me.Txt_Sg_Segmento_Media_Tensao_Old.TabIndex = 4
        Me.Txt_Sg_Segmento_Media_Tensao_Old.TabStop = False
        '
        'Txt_Id_Segmento_Media_Tensao_Old
        '
        Me.Txt_Id_Segmento_Media_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Segmento_Media_Tensao_Old.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Segmento_Media_Tensao_Old.MaxLength = 20
        Me.Txt_Id_Segmento_Media_Tensao_Old.Name = "Txt_Id_Segmento_Media_Tensao_Old"
        Me.Txt_Id_Segmento_Media_Tensao_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Segmento_Media_Tensao_Old.TabIndex = 1
        Me.Txt_Id_Segmento_Media_Tensao_Old.Text = "0"
        Me.Txt_Id_Segmento_Media_Tensao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(375, 88)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.MaxLength = 255
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(531, 23)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabIndex = 21
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabStop = False
        '
        'Lbl_Pat_Det_Old
        '
        Me.Lbl_Pat_Det_Old.AutoSize = True
        Me.Lbl_Pat_Det_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pat_Det_Old.Location = New System.Drawing.Point(6, 92)
        Me.Lbl_Pat_Det_Old.Name = "Lbl_Pat_Det_Old"
        Me.Lbl_Pat_Det_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Pat_Det_Old.TabIndex = 17
        Me.Lbl_Pat_Det_Old.Text = "Vida:"
        Me.Lbl_Pat_Det_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Pat_Det_Old
        '
        Me.Txt_Id_Pat_Det_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat_Det_Old.Location = New System.Drawing.Point(73, 88)
        Me.Txt_Id_Pat_Det_Old.MaxLength = 20
        Me.Txt_Id_Pat_Det_Old.Name = "Txt_Id_Pat_Det_Old"
        Me.Txt_Id_Pat_Det_Old.ReadOnly = True
        Me.Txt_Id_Pat_Det_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat_Det_Old.TabIndex = 18
        Me.Txt_Id_Pat_Det_Old.TabStop = False
        Me.Txt_Id_Pat_Det_Old.Text = "0"
        Me.Txt_Id_Pat_Det_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(204, 88)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.MaxLength = 10
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(39, 23)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabIndex = 19
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabStop = False
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(244, 88)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.MaxLength = 255
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabIndex = 20
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabStop = False
        '
        'Lbl_Regiao_Old
        '
        Me.Lbl_Regiao_Old.AutoSize = True
        Me.Lbl_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao_Old.Location = New System.Drawing.Point(6, 68)
        Me.Lbl_Regiao_Old.Name = "Lbl_Regiao_Old"
        Me.Lbl_Regiao_Old.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao_Old.TabIndex = 9
        Me.Lbl_Regiao_Old.Text = "Região:"
        Me.Lbl_Regiao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Regiao_Old
        '
        Me.Txt_Id_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao_Old.Location = New System.Drawing.Point(73, 64)
        Me.Txt_Id_Regiao_Old.MaxLength = 20
        Me.Txt_Id_Regiao_Old.Name = "Txt_Id_Regiao_Old"
        Me.Txt_Id_Regiao_Old.ReadOnly = True
        Me.Txt_Id_Regiao_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao_Old.TabIndex = 10
        Me.Txt_Id_Regiao_Old.TabStop = False
        Me.Txt_Id_Regiao_Old.Text = "0"
        Me.Txt_Id_Regiao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Regiao_Old
        '
        Me.Txt_Sg_Regiao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao_Old.Location = New System.Drawing.Point(204, 64)
        Me.Txt_Sg_Regiao_Old.MaxLength = 2
        Me.Txt_Sg_Regiao_Old.Name = "Txt_Sg_Regiao_Old"
        Me.Txt_Sg_Regiao_Old.ReadOnly = True
        Me.Txt_Sg_Regiao_Old.Size = New System.Drawing.Size(39, 23)
        Me.Txt_Sg_Regiao_Old.TabIndex = 11
        Me.Txt_Sg_Regiao_Old.TabStop = False
        Me.Txt_Sg_Regiao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Regiao_Old
        '
        Me.Txt_Ds_Regiao_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao_Old.Location = New System.Drawing.Point(244, 64)
        Me.Txt_Ds_Regiao_Old.MaxLength = 255
        Me.Txt_Ds_Regiao_Old.Name = "Txt_Ds_Regiao_Old"
        Me.Txt_Ds_Regiao_Old.ReadOnly = True
        Me.Txt_Ds_Regiao_Old.Size = New System.Drawing.Size(332, 23)
        Me.Txt_Ds_Regiao_Old.TabIndex = 12
        Me.Txt_Ds_Regiao_Old.TabStop = False
        '
        'Lbl_Sg_Segmento_Media_Tensao_Old
        '
        Me.Lbl_Sg_Segmento_Media_Tensao_Old.AutoSize = True
        Me.Lbl_Sg_Segmento_Media_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sg_Segmento_Media_Tensao_Old.Location = New System.Drawing.Point(252, 20)
        Me.Lbl_Sg_Segmento_Media_Tensao_Old.Name = "Lbl_Sg_Segmento_Media_Tensao_Old"
        Me.Lbl_Sg_Segmento_Media_Tensao_Old.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Sg_Segmento_Media_Tensao_Old.TabIndex = 3
        Me.Lbl_Sg_Segmento_Media_Tensao_Old.Text = "Sigla:"
        Me.Lbl_Sg_Segmento_Media_Tensao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Retirada
        '
        Me.Lbl_Dt_Retirada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirada.AutoSize = True
        Me.Lbl_Dt_Retirada.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirada.Location = New System.Drawing.Point(731, 20)
        Me.Lbl_Dt_Retirada.Name = "Lbl_Dt_Retirada"
        Me.Lbl_Dt_Retirada.Size = New System.Drawing.Size(74, 15)
        Me.Lbl_Dt_Retirada.TabIndex = 5
        Me.Lbl_Dt_Retirada.Text = "Retirado em:"
        Me.Lbl_Dt_Retirada.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Segmento_Media_Tensao_Old
        '
        Me.Txt_Ds_Segmento_Media_Tensao_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Segmento_Media_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Segmento_Media_Tensao_Old.Location = New System.Drawing.Point(73, 40)
        Me.Txt_Ds_Segmento_Media_Tensao_Old.MaxLength = 255
        Me.Txt_Ds_Segmento_Media_Tensao_Old.Name = "Txt_Ds_Segmento_Media_Tensao_Old"
        Me.Txt_Ds_Segmento_Media_Tensao_Old.ReadOnly = True
        Me.Txt_Ds_Segmento_Media_Tensao_Old.Size = New System.Drawing.Size(833, 23)
        Me.Txt_Ds_Segmento_Media_Tensao_Old.TabIndex = 8
        Me.Txt_Ds_Segmento_Media_Tensao_Old.TabStop = False
        '
        'Lbl_Ds_Segmento_Media_Tensao_Old
        '
        Me.Lbl_Ds_Segmento_Media_Tensao_Old.AutoSize = True
        Me.Lbl_Ds_Segmento_Media_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Segmento_Media_Tensao_Old.Location = New System.Drawing.Point(6, 44)
        Me.Lbl_Ds_Segmento_Media_Tensao_Old.Name = "Lbl_Ds_Segmento_Media_Tensao_Old"
        Me.Lbl_Ds_Segmento_Media_Tensao_Old.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Segmento_Media_Tensao_Old.TabIndex = 7
        Me.Lbl_Ds_Segmento_Media_Tensao_Old.Text = "Descrição:"
        Me.Lbl_Ds_Segmento_Media_Tensao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Id_Segmento_Media_Tensao_Old
        '
        Me.Lbl_Id_Segmento_Media_Tensao_Old.AutoSize = True
        Me.Lbl_Id_Segmento_Media_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Segmento_Media_Tensao_Old.Location = New System.Drawing.Point(6, 19)
        Me.Lbl_Id_Segmento_Media_Tensao_Old.Name = "Lbl_Id_Segmento_Media_Tensao_Old"
        Me.Lbl_Id_Segmento_Media_Tensao_Old.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Segmento_Media_Tensao_Old.TabIndex = 0
        Me.Lbl_Id_Segmento_Media_Tensao_Old.Text = "Código:"
        Me.Lbl_Id_Segmento_Media_Tensao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Fator_Conversao_Fase_Old
        '
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.AutoSize = True
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.Location = New System.Drawing.Point(815, 164)
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.Name = "Lbl_Vl_Fator_Conversao_Fase_Old"
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.Size = New System.Drawing.Size(30, 15)
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.TabIndex = 41
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.Text = "FCF:"
        Me.Lbl_Vl_Fator_Conversao_Fase_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Fator_Conversao_Neutro_Old
        '
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.AutoSize = True
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.Location = New System.Drawing.Point(812, 188)
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.Name = "Lbl_Vl_Fator_Conversao_Neutro_Old"
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.TabIndex = 46
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.Text = "FCN:"
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Tipo_Pnt_Movimento
        '
        Me.Txt_Sg_Tipo_Pnt_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(344, 16)
        Me.Txt_Sg_Tipo_Pnt_Movimento.MaxLength = 2
        Me.Txt_Sg_Tipo_Pnt_Movimento.Name = "Txt_Sg_Tipo_Pnt_Movimento"
        Me.Txt_Sg_Tipo_Pnt_Movimento.ReadOnly = True
        Me.Txt_Sg_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Pnt_Movimento.TabIndex = 8
        Me.Txt_Sg_Tipo_Pnt_Movimento.TabStop = False
        Me.Txt_Sg_Tipo_Pnt_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Pnt_Movimento
        '
        Me.Lbl_Tipo_Pnt_Movimento.AutoSize = True
        Me.Lbl_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Tipo_Pnt_Movimento.Name = "Lbl_Tipo_Pnt_Movimento"
        Me.Lbl_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Pnt_Movimento.TabIndex = 0
        Me.Lbl_Tipo_Pnt_Movimento.Text = "Tipo:"
        Me.Lbl_Tipo_Pnt_Movimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Pnt_Movimento
        '
        Me.Txt_Ds_Tipo_Pnt_Movimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Pnt_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(381, 16)
        Me.Txt_Ds_Tipo_Pnt_Movimento.MaxLength = 255
        Me.Txt_Ds_Tipo_Pnt_Movimento.Name = "Txt_Ds_Tipo_Pnt_Movimento"
        Me.Txt_Ds_Tipo_Pnt_Movimento.ReadOnly = True
        Me.Txt_Ds_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(525, 23)
        Me.Txt_Ds_Tipo_Pnt_Movimento.TabIndex = 9
        Me.Txt_Ds_Tipo_Pnt_Movimento.TabStop = False
        '
        'Txt_Id_Tipo_Pnt_Movimento
        '
        Me.Txt_Id_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Tipo_Pnt_Movimento.MaxLength = 20
        Me.Txt_Id_Tipo_Pnt_Movimento.Name = "Txt_Id_Tipo_Pnt_Movimento"
        Me.Txt_Id_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Pnt_Movimento.TabIndex = 1
        Me.Txt_Id_Tipo_Pnt_Movimento.Text = "0"
        Me.Txt_Id_Tipo_Pnt_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Pnt_Mov_Clas
        '
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(344, 40)
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.MaxLength = 2
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.Name = "Txt_Sg_Tipo_Pnt_Mov_Clas"
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.ReadOnly = True
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.TabIndex = 18
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Pnt_Mov_Clas
        '
        Me.Lbl_Tipo_Pnt_Mov_Clas.AutoSize = True
        Me.Lbl_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(6, 44)
        Me.Lbl_Tipo_Pnt_Mov_Clas.Name = "Lbl_Tipo_Pnt_Mov_Clas"
        Me.Lbl_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Tipo_Pnt_Mov_Clas.TabIndex = 10
        Me.Lbl_Tipo_Pnt_Mov_Clas.Text = "Classif.:"
        Me.Lbl_Tipo_Pnt_Mov_Clas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Pnt_Mov_Clas
        '
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(381, 40)
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.MaxLength = 255
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Name = "Txt_Ds_Tipo_Pnt_Mov_Clas"
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.ReadOnly = True
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(525, 23)
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.TabIndex = 19
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.TabStop = False
        '
        'Txt_Id_Tipo_Pnt_Mov_Clas
        '
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(73, 40)
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.MaxLength = 20
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Name = "Txt_Id_Tipo_Pnt_Mov_Clas"
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.TabIndex = 11
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Text = "0"
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Dt_Termino
        '
        Me.Txt_Dt_Termino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Termino.Location = New System.Drawing.Point(834, 16)
        Me.Txt_Dt_Termino.MaxLength = 255
        Me.Txt_Dt_Termino.Name = "Txt_Dt_Termino"
        Me.Txt_Dt_Termino.ReadOnly = True
        Me.Txt_Dt_Termino.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Termino.TabIndex = 8
        Me.Txt_Dt_Termino.TabStop = False
        Me.Txt_Dt_Termino.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Dt_Inicio
        '
        Me.Txt_Dt_Inicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Inicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Inicio.Location = New System.Drawing.Point(737, 16)
        Me.Txt_Dt_Inicio.MaxLength = 255
        Me.Txt_Dt_Inicio.Name = "Txt_Dt_Inicio"
        Me.Txt_Dt_Inicio.ReadOnly = True
        Me.Txt_Dt_Inicio.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Inicio.TabIndex = 6
        Me.Txt_Dt_Inicio.TabStop = False
        Me.Txt_Dt_Inicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Id_Pat
        '
        Me.Lbl_Id_Pat.AutoSize = True
        Me.Lbl_Id_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Pat.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Pat.Name = "Lbl_Id_Pat"
        Me.Lbl_Id_Pat.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Pat.TabIndex = 0
        Me.Lbl_Id_Pat.Text = "Código:"
        Me.Lbl_Id_Pat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Pat
        '
        Me.Txt_Id_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Pat.MaxLength = 20
        Me.Txt_Id_Pat.Name = "Txt_Id_Pat"
        Me.Txt_Id_Pat.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat.TabIndex = 1
        Me.Txt_Id_Pat.Text = "0"
        Me.Txt_Id_Pat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Dt_Termino
        '
        Me.Lbl_Dt_Termino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Termino.AutoSize = True
        Me.Lbl_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Termino.Location = New System.Drawing.Point(809, 20)
        Me.Lbl_Dt_Termino.Name = "Lbl_Dt_Termino"
        Me.Lbl_Dt_Termino.Size = New System.Drawing.Size(25, 15)
        Me.Lbl_Dt_Termino.TabIndex = 7
        Me.Lbl_Dt_Termino.Text = "Até"
        Me.Lbl_Dt_Termino.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Inicio
        '
        Me.Lbl_Dt_Inicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Inicio.AutoSize = True
        Me.Lbl_Dt_Inicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Inicio.Location = New System.Drawing.Point(716, 20)
        Me.Lbl_Dt_Inicio.Name = "Lbl_Dt_Inicio"
        Me.Lbl_Dt_Inicio.Size = New System.Drawing.Size(21, 15)
        Me.Lbl_Dt_Inicio.TabIndex = 5
        Me.Lbl_Dt_Inicio.Text = "De"
        Me.Lbl_Dt_Inicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados
        '
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Almoxarifado)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Validacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Laudo)
    End Sub

End Class
