Partial Class Frm_Movimento_Trecho_Segmento_Media_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Lbl_Id_Segmento_Media_Tensao.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Segmento_Media_Tensao.Name = "Lbl_Id_Segmento_Media_Tensao"
        Me.Lbl_Id_Segmento_Media_Tensao.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Segmento_Media_Tensao.TabIndex = 0
        Me.Lbl_Id_Segmento_Media_Tensao.Text = "Código:"
        Me.Lbl_Id_Segmento_Media_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Tipo_Pnt_Causas
        '
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Chk_Desativa)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Reg_Ult_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Reg_Pri_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Reg_Prox_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Reg_Ant_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Cadastro_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Txt_Sg_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Lbl_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Txt_Ds_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Localiza_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Txt_Id_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Location = New System.Drawing.Point(6, 591)
        Me.Gbx_Tipo_Pnt_Causas.Name = "Gbx_Tipo_Pnt_Causas"
        Me.Gbx_Tipo_Pnt_Causas.Size = New System.Drawing.Size(909, 44)
        Me.Gbx_Tipo_Pnt_Causas.TabIndex = 4
        Me.Gbx_Tipo_Pnt_Causas.TabStop = False
        Me.Gbx_Tipo_Pnt_Causas.Text = "Motivo - Causas"
        '
        'Chk_Desativa
        '
        Me.Chk_Desativa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Desativa.AutoSize = True
        Me.Chk_Desativa.Location = New System.Drawing.Point(833, 18)
        Me.Chk_Desativa.Name = "Chk_Desativa"
        Me.Chk_Desativa.Size = New System.Drawing.Size(70, 19)
        Me.Chk_Desativa.TabIndex = 10
        Me.Chk_Desativa.TabStop = False
        Me.Chk_Desativa.Text = "Desativa"
        Me.Chk_Desativa.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Pnt_Causas
        '
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Location = New System.Drawing.Point(297, 16)
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Name = "Btn_Reg_Ult_Tipo_Pnt_Causas"
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Pnt_Causas, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Pnt_Causas
        '
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.Location = New System.Drawing.Point(228, 16)
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.Name = "Btn_Reg_Pri_Tipo_Pnt_Causas"
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Pnt_Causas, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Pnt_Causas
        '
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.Location = New System.Drawing.Point(274, 16)
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.Name = "Btn_Reg_Prox_Tipo_Pnt_Causas"
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Pnt_Causas, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Pnt_Causas
        '
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.Location = New System.Drawing.Point(251, 16)
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.Name = "Btn_Reg_Ant_Tipo_Pnt_Causas"
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Pnt_Causas, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Pnt_Causas
        '
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Location = New System.Drawing.Point(320, 16)
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Name = "Btn_Cadastro_Tipo_Pnt_Causas"
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Pnt_Causas.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Pnt_Causas, "Cadastro")
        Me.Btn_Cadastro_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Pnt_Causas
        '
        Me.Txt_Sg_Tipo_Pnt_Causas.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Pnt_Causas.Location = New System.Drawing.Point(344, 16)
        Me.Txt_Sg_Tipo_Pnt_Causas.MaxLength = 3
        Me.Txt_Sg_Tipo_Pnt_Causas.Name = "Txt_Sg_Tipo_Pnt_Causas"
        Me.Txt_Sg_Tipo_Pnt_Causas.ReadOnly = True
        Me.Txt_Sg_Tipo_Pnt_Causas.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Pnt_Causas.TabIndex = 8
        Me.Txt_Sg_Tipo_Pnt_Causas.TabStop = False
        Me.Txt_Sg_Tipo_Pnt_Causas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Pnt_Causas
        '
        Me.Lbl_Tipo_Pnt_Causas.AutoSize = True
        Me.Lbl_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Pnt_Causas.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Tipo_Pnt_Causas.Name = "Lbl_Tipo_Pnt_Causas"
        Me.Lbl_Tipo_Pnt_Causas.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Pnt_Causas.TabIndex = 0
        Me.Lbl_Tipo_Pnt_Causas.Text = "Tipo:"
        Me.Lbl_Tipo_Pnt_Causas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Pnt_Causas
        '
        Me.Txt_Ds_Tipo_Pnt_Causas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Pnt_Causas.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Pnt_Causas.Location = New System.Drawing.Point(381, 16)
        Me.Txt_Ds_Tipo_Pnt_Causas.MaxLength = 255
        Me.Txt_Ds_Tipo_Pnt_Causas.Name = "Txt_Ds_Tipo_Pnt_Causas"
        Me.Txt_Ds_Tipo_Pnt_Causas.ReadOnly = True
        Me.Txt_Ds_Tipo_Pnt_Causas.Size = New System.Drawing.Size(437, 23)
        Me.Txt_Ds_Tipo_Pnt_Causas.TabIndex = 9
        Me.Txt_Ds_Tipo_Pnt_Causas.TabStop = False
        '
        'Btn_Localiza_Tipo_Pnt_Causas
        '
        Me.Btn_Localiza_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Pnt_Causas.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Pnt_Causas.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Tipo_Pnt_Causas.Name = "Btn_Localiza_Tipo_Pnt_Causas"
        Me.Btn_Localiza_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Pnt_Causas.TabIndex = 2
        Me.Btn_Localiza_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Pnt_Causas, "Localiza")
        Me.Btn_Localiza_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Txt_Id_Tipo_Pnt_Causas
        '
        Me.Txt_Id_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Pnt_Causas.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Tipo_Pnt_Causas.MaxLength = 20
        Me.Txt_Id_Tipo_Pnt_Causas.Name = "Txt_Id_Tipo_Pnt_Causas"
        Me.Txt_Id_Tipo_Pnt_Causas.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Pnt_Causas.TabIndex = 1
        Me.Txt_Id_Tipo_Pnt_Causas.Text = "0"
        Me.Txt_Id_Tipo_Pnt_Causas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Os_Comercial
        '
        Me.Gbx_Os_Comercial.Controls.Add(Me.Lbl_Sequencia_Os)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Class_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Sequencia_Os)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Id_Sub_Os_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Id_Os_Comercial)
        Me.Gbx_Os_Comercial.Location = New System.Drawing.Point(6, 48)
        Me.Gbx_Os_Comercial.Name = "Gbx_Os_Comercial"
        Me.Gbx_Os_Comercial.Size = New System.Drawing.Size(909, 44)
        Me.Gbx_Os_Comercial.TabIndex = 1
        Me.Gbx_Os_Comercial.TabStop = False
        Me.Gbx_Os_Comercial.Text = "O.S. - Comercial"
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
        Me.Txt_Class_Comercial.Location = New System.Drawing.Point(330, 16)
        Me.Txt_Class_Comercial.MaxLength = 255
        Me.Txt_Class_Comercial.Name = "Txt_Class_Comercial"
        Me.Txt_Class_Comercial.ReadOnly = True
        Me.Txt_Class_Comercial.Size = New System.Drawing.Size(571, 23)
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
        'Txt_Id_Sub_Os_Comercial
        '
        Me.Txt_Id_Sub_Os_Comercial.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Sub_Os_Comercial.Location = New System.Drawing.Point(302, 16)
        Me.Txt_Id_Sub_Os_Comercial.MaxLength = 20
        Me.Txt_Id_Sub_Os_Comercial.Name = "Txt_Id_Sub_Os_Comercial"
        Me.Txt_Id_Sub_Os_Comercial.ReadOnly = True
        Me.Txt_Id_Sub_Os_Comercial.Size = New System.Drawing.Size(26, 23)
        Me.Txt_Id_Sub_Os_Comercial.TabIndex = 3
        Me.Txt_Id_Sub_Os_Comercial.Text = "0"
        Me.Txt_Id_Sub_Os_Comercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Os_Comercial
        '
        Me.Txt_Id_Os_Comercial.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Os_Comercial.Location = New System.Drawing.Point(205, 16)
        Me.Txt_Id_Os_Comercial.MaxLength = 20
        Me.Txt_Id_Os_Comercial.Name = "Txt_Id_Os_Comercial"
        Me.Txt_Id_Os_Comercial.ReadOnly = True
        Me.Txt_Id_Os_Comercial.Size = New System.Drawing.Size(95, 23)
        Me.Txt_Id_Os_Comercial.TabIndex = 2
        Me.Txt_Id_Os_Comercial.Text = "0"
        Me.Txt_Id_Os_Comercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Tpg_Almoxarifado
        '
        Me.Tcl_Dados_Tpg_Almoxarifado.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Gbx_Segmento_Media_Tensao_New)
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Gbx_Segmento_Media_Tensao_Old)
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Gbx_Saida_Almox)
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Gbx_Laudo_Almox)
        Me.Tcl_Dados_Tpg_Almoxarifado.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Almoxarifado.Name = "Tcl_Dados_Tpg_Almoxarifado"
        Me.Tcl_Dados_Tpg_Almoxarifado.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Almoxarifado.Size = New System.Drawing.Size(924, 558)
        Me.Tcl_Dados_Tpg_Almoxarifado.TabIndex = 1
        Me.Tcl_Dados_Tpg_Almoxarifado.Text = "Almoxarifado"
        '
        'Gbx_Segmento_Media_Tensao_New
        '
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Lbl_Vl_Total_Kg_Neutro_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Txt_Vl_Total_Kg_Neutro_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Lbl_Vl_Total_Kg_Fase_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Txt_Vl_Total_Kg_Fase_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Lbl_Vl_Total_Comprimento_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Txt_Vl_Total_Comprimento_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Lbl_Vl_Comprimento_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Txt_Vl_Comprimento_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Txt_Qt_Fases_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Lbl_Qt_Fases_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Txt_Qt_Fios_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Lbl_Qt_Fios_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Txt_Id_Segmento_Condutor_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Txt_Ds_Segmento_Condutor_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Lbl_Segmento_Condutor_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Txt_Sg_Segmento_Condutor_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Lbl_Material_Almox_Fase_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Txt_Ds_Material_Almox_Fase_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Txt_Id_Material_Almox_Fase_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Lbl_Material_Almox_Neutro_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Txt_Ds_Material_Almox_Neutro_New)
        Me.Gbx_Segmento_Media_Tensao_New.Controls.Add(Me.Txt_Id_Material_Almox_Neutro_New)
        Me.Gbx_Segmento_Media_Tensao_New.Location = New System.Drawing.Point(6, 281)
        Me.Gbx_Segmento_Media_Tensao_New.Name = "Gbx_Segmento_Media_Tensao_New"
        Me.Gbx_Segmento_Media_Tensao_New.Size = New System.Drawing.Size(911, 110)
        Me.Gbx_Segmento_Media_Tensao_New.TabIndex = 2
        Me.Gbx_Segmento_Media_Tensao_New.TabStop = False
        Me.Gbx_Segmento_Media_Tensao_New.Text = "Segmento de Média Tensão - Instalar"
        '
        'Lbl_Vl_Total_Kg_Neutro_New
        '
        Me.Lbl_Vl_Total_Kg_Neutro_New.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Neutro_New.Location = New System.Drawing.Point(525, 20)
        Me.Lbl_Vl_Total_Kg_Neutro_New.Name = "Lbl_Vl_Total_Kg_Neutro_New"
        Me.Lbl_Vl_Total_Kg_Neutro_New.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Vl_Total_Kg_Neutro_New.TabIndex = 6
        Me.Lbl_Vl_Total_Kg_Neutro_New.Text = "Neutro(Kg):"
        Me.Lbl_Vl_Total_Kg_Neutro_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Total_Kg_Neutro_New
        '
        Me.Txt_Vl_Total_Kg_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Neutro_New.Location = New System.Drawing.Point(594, 16)
        Me.Txt_Vl_Total_Kg_Neutro_New.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Neutro_New.Name = "Txt_Vl_Total_Kg_Neutro_New"
        Me.Txt_Vl_Total_Kg_Neutro_New.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Neutro_New.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Neutro_New.TabIndex = 7
        Me.Txt_Vl_Total_Kg_Neutro_New.TabStop = False
        Me.Txt_Vl_Total_Kg_Neutro_New.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Neutro_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Total_Kg_Fase_New
        '
        Me.Lbl_Vl_Total_Kg_Fase_New.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Fase_New.Location = New System.Drawing.Point(349, 20)
        Me.Lbl_Vl_Total_Kg_Fase_New.Name = "Lbl_Vl_Total_Kg_Fase_New"
        Me.Lbl_Vl_Total_Kg_Fase_New.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Vl_Total_Kg_Fase_New.TabIndex = 4
        Me.Lbl_Vl_Total_Kg_Fase_New.Text = "Fase(Kg):"
        Me.Lbl_Vl_Total_Kg_Fase_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Total_Kg_Fase_New
        '
        Me.Txt_Vl_Total_Kg_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Fase_New.Location = New System.Drawing.Point(404, 16)
        Me.Txt_Vl_Total_Kg_Fase_New.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Fase_New.Name = "Txt_Vl_Total_Kg_Fase_New"
        Me.Txt_Vl_Total_Kg_Fase_New.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Fase_New.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Fase_New.TabIndex = 5
        Me.Txt_Vl_Total_Kg_Fase_New.TabStop = False
        Me.Txt_Vl_Total_Kg_Fase_New.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Fase_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Total_Comprimento_New
        '
        Me.Lbl_Vl_Total_Comprimento_New.AutoSize = True
        Me.Lbl_Vl_Total_Comprimento_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Comprimento_New.Location = New System.Drawing.Point(184, 20)
        Me.Lbl_Vl_Total_Comprimento_New.Name = "Lbl_Vl_Total_Comprimento_New"
        Me.Lbl_Vl_Total_Comprimento_New.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Vl_Total_Comprimento_New.TabIndex = 2
        Me.Lbl_Vl_Total_Comprimento_New.Text = "Total:"
        Me.Lbl_Vl_Total_Comprimento_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Total_Comprimento_New
        '
        Me.Txt_Vl_Total_Comprimento_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Total_Comprimento_New.Location = New System.Drawing.Point(219, 16)
        Me.Txt_Vl_Total_Comprimento_New.MaxLength = 17
        Me.Txt_Vl_Total_Comprimento_New.Name = "Txt_Vl_Total_Comprimento_New"
        Me.Txt_Vl_Total_Comprimento_New.ReadOnly = True
        Me.Txt_Vl_Total_Comprimento_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Total_Comprimento_New.TabIndex = 3
        Me.Txt_Vl_Total_Comprimento_New.TabStop = False
        Me.Txt_Vl_Total_Comprimento_New.Text = "0,00"
        Me.Txt_Vl_Total_Comprimento_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Comprimento_New
        '
        Me.Lbl_Vl_Comprimento_New.AutoSize = True
        Me.Lbl_Vl_Comprimento_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Comprimento_New.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Vl_Comprimento_New.Name = "Lbl_Vl_Comprimento_New"
        Me.Lbl_Vl_Comprimento_New.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Vl_Comprimento_New.TabIndex = 0
        Me.Lbl_Vl_Comprimento_New.Text = "Comp.:"
        Me.Lbl_Vl_Comprimento_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Comprimento_New
        '
        Me.Txt_Vl_Comprimento_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Comprimento_New.Location = New System.Drawing.Point(54, 16)
        Me.Txt_Vl_Comprimento_New.MaxLength = 17
        Me.Txt_Vl_Comprimento_New.Name = "Txt_Vl_Comprimento_New"
        Me.Txt_Vl_Comprimento_New.ReadOnly = True
        Me.Txt_Vl_Comprimento_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Comprimento_New.TabIndex = 1
        Me.Txt_Vl_Comprimento_New.TabStop = False
        Me.Txt_Vl_Comprimento_New.Text = "0,00"
        Me.Txt_Vl_Comprimento_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Qt_Fases_New
        '
        Me.Txt_Qt_Fases_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fases_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fases_New.Location = New System.Drawing.Point(880, 16)
        Me.Txt_Qt_Fases_New.MaxLength = 1
        Me.Txt_Qt_Fases_New.Name = "Txt_Qt_Fases_New"
        Me.Txt_Qt_Fases_New.ReadOnly = True
        Me.Txt_Qt_Fases_New.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fases_New.TabIndex = 11
        Me.Txt_Qt_Fases_New.TabStop = False
        Me.Txt_Qt_Fases_New.Text = "0"
        Me.Txt_Qt_Fases_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Qt_Fases_New
        '
        Me.Lbl_Qt_Fases_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fases_New.AutoSize = True
        Me.Lbl_Qt_Fases_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases_New.Location = New System.Drawing.Point(819, 20)
        Me.Lbl_Qt_Fases_New.Name = "Lbl_Qt_Fases_New"
        Me.Lbl_Qt_Fases_New.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Qt_Fases_New.TabIndex = 10
        Me.Lbl_Qt_Fases_New.Text = "Qtd.Fases:"
        Me.Lbl_Qt_Fases_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Qt_Fios_New
        '
        Me.Txt_Qt_Fios_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fios_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fios_New.Location = New System.Drawing.Point(788, 16)
        Me.Txt_Qt_Fios_New.MaxLength = 1
        Me.Txt_Qt_Fios_New.Name = "Txt_Qt_Fios_New"
        Me.Txt_Qt_Fios_New.ReadOnly = True
        Me.Txt_Qt_Fios_New.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fios_New.TabIndex = 9
        Me.Txt_Qt_Fios_New.TabStop = False
        Me.Txt_Qt_Fios_New.Text = "0"
        Me.Txt_Qt_Fios_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Qt_Fios_New
        '
        Me.Lbl_Qt_Fios_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fios_New.AutoSize = True
        Me.Lbl_Qt_Fios_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fios_New.Location = New System.Drawing.Point(731, 20)
        Me.Lbl_Qt_Fios_New.Name = "Lbl_Qt_Fios_New"
        Me.Lbl_Qt_Fios_New.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Qt_Fios_New.TabIndex = 8
        Me.Lbl_Qt_Fios_New.Text = "Qtd. Fios:"
        Me.Lbl_Qt_Fios_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Segmento_Condutor_New
        '
        Me.Txt_Id_Segmento_Condutor_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Segmento_Condutor_New.Location = New System.Drawing.Point(54, 38)
        Me.Txt_Id_Segmento_Condutor_New.MaxLength = 20
        Me.Txt_Id_Segmento_Condutor_New.Name = "Txt_Id_Segmento_Condutor_New"
        Me.Txt_Id_Segmento_Condutor_New.ReadOnly = True
        Me.Txt_Id_Segmento_Condutor_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Segmento_Condutor_New.TabIndex = 13
        Me.Txt_Id_Segmento_Condutor_New.TabStop = False
        Me.Txt_Id_Segmento_Condutor_New.Text = "0"
        Me.Txt_Id_Segmento_Condutor_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Segmento_Condutor_New
        '
        Me.Txt_Ds_Segmento_Condutor_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Segmento_Condutor_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Segmento_Condutor_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Segmento_Condutor_New.Location = New System.Drawing.Point(404, 38)
        Me.Txt_Ds_Segmento_Condutor_New.MaxLength = 255
        Me.Txt_Ds_Segmento_Condutor_New.Name = "Txt_Ds_Segmento_Condutor_New"
        Me.Txt_Ds_Segmento_Condutor_New.ReadOnly = True
        Me.Txt_Ds_Segmento_Condutor_New.Size = New System.Drawing.Size(501, 23)
        Me.Txt_Ds_Segmento_Condutor_New.TabIndex = 15
        Me.Txt_Ds_Segmento_Condutor_New.TabStop = False
        '
        'Lbl_Segmento_Condutor_New
        '
        Me.Lbl_Segmento_Condutor_New.AutoSize = True
        Me.Lbl_Segmento_Condutor_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Segmento_Condutor_New.Location = New System.Drawing.Point(6, 42)
        Me.Lbl_Segmento_Condutor_New.Name = "Lbl_Segmento_Condutor_New"
        Me.Lbl_Segmento_Condutor_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Segmento_Condutor_New.TabIndex = 12
        Me.Lbl_Segmento_Condutor_New.Text = "Tipo:"
        Me.Lbl_Segmento_Condutor_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Segmento_Condutor_New
        '
        Me.Txt_Sg_Segmento_Condutor_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Segmento_Condutor_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Segmento_Condutor_New.Location = New System.Drawing.Point(183, 38)
        Me.Txt_Sg_Segmento_Condutor_New.MaxLength = 100
        Me.Txt_Sg_Segmento_Condutor_New.Name = "Txt_Sg_Segmento_Condutor_New"
        Me.Txt_Sg_Segmento_Condutor_New.ReadOnly = True
        Me.Txt_Sg_Segmento_Condutor_New.Size = New System.Drawing.Size(222, 23)
        Me.Txt_Sg_Segmento_Condutor_New.TabIndex = 14
        Me.Txt_Sg_Segmento_Condutor_New.TabStop = False
        Me.Txt_Sg_Segmento_Condutor_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Material_Almox_Fase_New
        '
        Me.Lbl_Material_Almox_Fase_New.AutoSize = True
        Me.Lbl_Material_Almox_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Fase_New.Location = New System.Drawing.Point(6, 64)
        Me.Lbl_Material_Almox_Fase_New.Name = "Lbl_Material_Almox_Fase_New"
        Me.Lbl_Material_Almox_Fase_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Material_Almox_Fase_New.TabIndex = 16
        Me.Lbl_Material_Almox_Fase_New.Text = "Fase:"
        Me.Lbl_Material_Almox_Fase_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox_Fase_New
        '
        Me.Txt_Ds_Material_Almox_Fase_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Fase_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Fase_New.Location = New System.Drawing.Point(183, 60)
        Me.Txt_Ds_Material_Almox_Fase_New.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Fase_New.Name = "Txt_Ds_Material_Almox_Fase_New"
        Me.Txt_Ds_Material_Almox_Fase_New.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Fase_New.Size = New System.Drawing.Size(722, 23)
        Me.Txt_Ds_Material_Almox_Fase_New.TabIndex = 18
        Me.Txt_Ds_Material_Almox_Fase_New.TabStop = False
        '
        'Txt_Id_Material_Almox_Fase_New
        '
        Me.Txt_Id_Material_Almox_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Fase_New.Location = New System.Drawing.Point(54, 60)
        Me.Txt_Id_Material_Almox_Fase_New.MaxLength = 20
        Me.Txt_Id_Material_Almox_Fase_New.Name = "Txt_Id_Material_Almox_Fase_New"
        Me.Txt_Id_Material_Almox_Fase_New.ReadOnly = True
        Me.Txt_Id_Material_Almox_Fase_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Fase_New.TabIndex = 17
        Me.Txt_Id_Material_Almox_Fase_New.TabStop = False
        Me.Txt_Id_Material_Almox_Fase_New.Text = "0"
        Me.Txt_Id_Material_Almox_Fase_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Material_Almox_Neutro_New
        '
        Me.Lbl_Material_Almox_Neutro_New.AutoSize = True
        Me.Lbl_Material_Almox_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Neutro_New.Location = New System.Drawing.Point(6, 87)
        Me.Lbl_Material_Almox_Neutro_New.Name = "Lbl_Material_Almox_Neutro_New"
        Me.Lbl_Material_Almox_Neutro_New.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Material_Almox_Neutro_New.TabIndex = 19
        Me.Lbl_Material_Almox_Neutro_New.Text = "Neutro:"
        Me.Lbl_Material_Almox_Neutro_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox_Neutro_New
        '
        Me.Txt_Ds_Material_Almox_Neutro_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Neutro_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Neutro_New.Location = New System.Drawing.Point(183, 82)
        Me.Txt_Ds_Material_Almox_Neutro_New.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Neutro_New.Name = "Txt_Ds_Material_Almox_Neutro_New"
        Me.Txt_Ds_Material_Almox_Neutro_New.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Neutro_New.Size = New System.Drawing.Size(722, 23)
        Me.Txt_Ds_Material_Almox_Neutro_New.TabIndex = 21
        Me.Txt_Ds_Material_Almox_Neutro_New.TabStop = False
        '
        'Txt_Id_Material_Almox_Neutro_New
        '
        Me.Txt_Id_Material_Almox_Neutro_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Neutro_New.Location = New System.Drawing.Point(54, 82)
        Me.Txt_Id_Material_Almox_Neutro_New.MaxLength = 20
        Me.Txt_Id_Material_Almox_Neutro_New.Name = "Txt_Id_Material_Almox_Neutro_New"
        Me.Txt_Id_Material_Almox_Neutro_New.ReadOnly = True
        Me.Txt_Id_Material_Almox_Neutro_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Neutro_New.TabIndex = 20
        Me.Txt_Id_Material_Almox_Neutro_New.TabStop = False
        Me.Txt_Id_Material_Almox_Neutro_New.Text = "0"
        Me.Txt_Id_Material_Almox_Neutro_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Segmento_Media_Tensao_Old
        '
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Lbl_Vl_Total_Kg_Neutro_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Txt_Vl_Total_Kg_Neutro_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Lbl_Vl_Total_Kg_Fase_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Txt_Vl_Total_Kg_Fase_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Lbl_Vl_Total_Comprimento_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Txt_Vl_Total_Comprimento_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Lbl_Vl_Comprimento_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Txt_Vl_Comprimento_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Txt_Qt_Fases_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Lbl_Qt_Fases_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Txt_Qt_Fios_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Lbl_Qt_Fios_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Txt_Id_Segmento_Condutor_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Txt_Ds_Segmento_Condutor_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Lbl_Segmento_Condutor_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Txt_Sg_Segmento_Condutor_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Lbl_Material_Almox_Fase_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Txt_Ds_Material_Almox_Fase_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Txt_Id_Material_Almox_Fase_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Lbl_Material_Almox_Neutro_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Txt_Ds_Material_Almox_Neutro_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Controls.Add(Me.Txt_Id_Material_Almox_Neutro_Old)
        Me.Gbx_Segmento_Media_Tensao_Old.Location = New System.Drawing.Point(6, 6)
        Me.Gbx_Segmento_Media_Tensao_Old.Name = "Gbx_Segmento_Media_Tensao_Old"
        Me.Gbx_Segmento_Media_Tensao_Old.Size = New System.Drawing.Size(911, 110)
        Me.Gbx_Segmento_Media_Tensao_Old.TabIndex = 0
        Me.Gbx_Segmento_Media_Tensao_Old.TabStop = False
        Me.Gbx_Segmento_Media_Tensao_Old.Text = "Segmento de Média Tensão - Retirar"
        '
        'Lbl_Vl_Total_Kg_Neutro_Old
        '
        Me.Lbl_Vl_Total_Kg_Neutro_Old.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Neutro_Old.Location = New System.Drawing.Point(525, 20)
        Me.Lbl_Vl_Total_Kg_Neutro_Old.Name = "Lbl_Vl_Total_Kg_Neutro_Old"
        Me.Lbl_Vl_Total_Kg_Neutro_Old.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Vl_Total_Kg_Neutro_Old.TabIndex = 6
        Me.Lbl_Vl_Total_Kg_Neutro_Old.Text = "Neutro(Kg):"
        Me.Lbl_Vl_Total_Kg_Neutro_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Total_Kg_Neutro_Old
        '
        Me.Txt_Vl_Total_Kg_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Neutro_Old.Location = New System.Drawing.Point(594, 16)
        Me.Txt_Vl_Total_Kg_Neutro_Old.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Neutro_Old.Name = "Txt_Vl_Total_Kg_Neutro_Old"
        Me.Txt_Vl_Total_Kg_Neutro_Old.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Neutro_Old.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Neutro_Old.TabIndex = 7
        Me.Txt_Vl_Total_Kg_Neutro_Old.TabStop = False
        Me.Txt_Vl_Total_Kg_Neutro_Old.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Neutro_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Total_Kg_Fase_Old
        '
        Me.Lbl_Vl_Total_Kg_Fase_Old.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Fase_Old.Location = New System.Drawing.Point(349, 20)
        Me.Lbl_Vl_Total_Kg_Fase_Old.Name = "Lbl_Vl_Total_Kg_Fase_Old"
        Me.Lbl_Vl_Total_Kg_Fase_Old.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Vl_Total_Kg_Fase_Old.TabIndex = 4
        Me.Lbl_Vl_Total_Kg_Fase_Old.Text = "Fase(Kg):"
        Me.Lbl_Vl_Total_Kg_Fase_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Total_Kg_Fase_Old
        '
        Me.Txt_Vl_Total_Kg_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Fase_Old.Location = New System.Drawing.Point(404, 16)
        Me.Txt_Vl_Total_Kg_Fase_Old.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Fase_Old.Name = "Txt_Vl_Total_Kg_Fase_Old"
        Me.Txt_Vl_Total_Kg_Fase_Old.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Fase_Old.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Fase_Old.TabIndex = 5
        Me.Txt_Vl_Total_Kg_Fase_Old.TabStop = False
        Me.Txt_Vl_Total_Kg_Fase_Old.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Fase_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Total_Comprimento_Old
        '
        Me.Lbl_Vl_Total_Comprimento_Old.AutoSize = True
        Me.Lbl_Vl_Total_Comprimento_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Comprimento_Old.Location = New System.Drawing.Point(184, 20)
        Me.Lbl_Vl_Total_Comprimento_Old.Name = "Lbl_Vl_Total_Comprimento_Old"
        Me.Lbl_Vl_Total_Comprimento_Old.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Vl_Total_Comprimento_Old.TabIndex = 2
        Me.Lbl_Vl_Total_Comprimento_Old.Text = "Total:"
        Me.Lbl_Vl_Total_Comprimento_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Total_Comprimento_Old
        '
        Me.Txt_Vl_Total_Comprimento_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Total_Comprimento_Old.Location = New System.Drawing.Point(219, 16)
        Me.Txt_Vl_Total_Comprimento_Old.MaxLength = 17
        Me.Txt_Vl_Total_Comprimento_Old.Name = "Txt_Vl_Total_Comprimento_Old"
        Me.Txt_Vl_Total_Comprimento_Old.ReadOnly = True
        Me.Txt_Vl_Total_Comprimento_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Total_Comprimento_Old.TabIndex = 3
        Me.Txt_Vl_Total_Comprimento_Old.TabStop = False
        Me.Txt_Vl_Total_Comprimento_Old.Text = "0,00"
        Me.Txt_Vl_Total_Comprimento_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Comprimento_Old
        '
        Me.Lbl_Vl_Comprimento_Old.AutoSize = True
        Me.Lbl_Vl_Comprimento_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Comprimento_Old.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Vl_Comprimento_Old.Name = "Lbl_Vl_Comprimento_Old"
        Me.Lbl_Vl_Comprimento_Old.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Vl_Comprimento_Old.TabIndex = 0
        Me.Lbl_Vl_Comprimento_Old.Text = "Comp.:"
        Me.Lbl_Vl_Comprimento_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Comprimento_Old
        '
        Me.Txt_Vl_Comprimento_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Comprimento_Old.Location = New System.Drawing.Point(54, 16)
        Me.Txt_Vl_Comprimento_Old.MaxLength = 17
        Me.Txt_Vl_Comprimento_Old.Name = "Txt_Vl_Comprimento_Old"
        Me.Txt_Vl_Comprimento_Old.ReadOnly = True
        Me.Txt_Vl_Comprimento_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Comprimento_Old.TabIndex = 1
        Me.Txt_Vl_Comprimento_Old.TabStop = False
        Me.Txt_Vl_Comprimento_Old.Text = "0,00"
        Me.Txt_Vl_Comprimento_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Qt_Fases_Old
        '
        Me.Txt_Qt_Fases_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fases_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fases_Old.Location = New System.Drawing.Point(880, 16)
        Me.Txt_Qt_Fases_Old.MaxLength = 1
        Me.Txt_Qt_Fases_Old.Name = "Txt_Qt_Fases_Old"
        Me.Txt_Qt_Fases_Old.ReadOnly = True
        Me.Txt_Qt_Fases_Old.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fases_Old.TabIndex = 11
        Me.Txt_Qt_Fases_Old.TabStop = False
        Me.Txt_Qt_Fases_Old.Text = "0"
        Me.Txt_Qt_Fases_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Qt_Fases_Old
        '
        Me.Lbl_Qt_Fases_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fases_Old.AutoSize = True
        Me.Lbl_Qt_Fases_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases_Old.Location = New System.Drawing.Point(819, 20)
        Me.Lbl_Qt_Fases_Old.Name = "Lbl_Qt_Fases_Old"
        Me.Lbl_Qt_Fases_Old.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Qt_Fases_Old.TabIndex = 10
        Me.Lbl_Qt_Fases_Old.Text = "Qtd.Fases:"
        Me.Lbl_Qt_Fases_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Qt_Fios_Old
        '
        Me.Txt_Qt_Fios_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fios_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fios_Old.Location = New System.Drawing.Point(788, 16)
        Me.Txt_Qt_Fios_Old.MaxLength = 1
        Me.Txt_Qt_Fios_Old.Name = "Txt_Qt_Fios_Old"
        Me.Txt_Qt_Fios_Old.ReadOnly = True
        Me.Txt_Qt_Fios_Old.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fios_Old.TabIndex = 9
        Me.Txt_Qt_Fios_Old.TabStop = False
        Me.Txt_Qt_Fios_Old.Text = "0"
        Me.Txt_Qt_Fios_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Qt_Fios_Old
        '
        Me.Lbl_Qt_Fios_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fios_Old.AutoSize = True
        Me.Lbl_Qt_Fios_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fios_Old.Location = New System.Drawing.Point(731, 20)
        Me.Lbl_Qt_Fios_Old.Name = "Lbl_Qt_Fios_Old"
        Me.Lbl_Qt_Fios_Old.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Qt_Fios_Old.TabIndex = 8
        Me.Lbl_Qt_Fios_Old.Text = "Qtd. Fios:"
        Me.Lbl_Qt_Fios_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Segmento_Condutor_Old
        '
        Me.Txt_Id_Segmento_Condutor_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Segmento_Condutor_Old.Location = New System.Drawing.Point(54, 38)
        Me.Txt_Id_Segmento_Condutor_Old.MaxLength = 20
        Me.Txt_Id_Segmento_Condutor_Old.Name = "Txt_Id_Segmento_Condutor_Old"
        Me.Txt_Id_Segmento_Condutor_Old.ReadOnly = True
        Me.Txt_Id_Segmento_Condutor_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Segmento_Condutor_Old.TabIndex = 13
        Me.Txt_Id_Segmento_Condutor_Old.TabStop = False
        Me.Txt_Id_Segmento_Condutor_Old.Text = "0"
        Me.Txt_Id_Segmento_Condutor_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Segmento_Condutor_Old
        '
        Me.Txt_Ds_Segmento_Condutor_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Segmento_Condutor_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Segmento_Condutor_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Segmento_Condutor_Old.Location = New System.Drawing.Point(404, 38)
        Me.Txt_Ds_Segmento_Condutor_Old.MaxLength = 255
        Me.Txt_Ds_Segmento_Condutor_Old.Name = "Txt_Ds_Segmento_Condutor_Old"
        Me.Txt_Ds_Segmento_Condutor_Old.ReadOnly = True
        Me.Txt_Ds_Segmento_Condutor_Old.Size = New System.Drawing.Size(501, 23)
        Me.Txt_Ds_Segmento_Condutor_Old.TabIndex = 15
        Me.Txt_Ds_Segmento_Condutor_Old.TabStop = False
        '
        'Lbl_Segmento_Condutor_Old
        '
        Me.Lbl_Segmento_Condutor_Old.AutoSize = True
        Me.Lbl_Segmento_Condutor_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Segmento_Condutor_Old.Location = New System.Drawing.Point(6, 42)
        Me.Lbl_Segmento_Condutor_Old.Name = "Lbl_Segmento_Condutor_Old"
        Me.Lbl_Segmento_Condutor_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Segmento_Condutor_Old.TabIndex = 12
        Me.Lbl_Segmento_Condutor_Old.Text = "Tipo:"
        Me.Lbl_Segmento_Condutor_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Segmento_Condutor_Old
        '
        Me.Txt_Sg_Segmento_Condutor_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Segmento_Condutor_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Segmento_Condutor_Old.Location = New System.Drawing.Point(183, 38)
        Me.Txt_Sg_Segmento_Condutor_Old.MaxLength = 100
        Me.Txt_Sg_Segmento_Condutor_Old.Name = "Txt_Sg_Segmento_Condutor_Old"
        Me.Txt_Sg_Segmento_Condutor_Old.ReadOnly = True
        Me.Txt_Sg_Segmento_Condutor_Old.Size = New System.Drawing.Size(222, 23)
        Me.Txt_Sg_Segmento_Condutor_Old.TabIndex = 14
        Me.Txt_Sg_Segmento_Condutor_Old.TabStop = False
        Me.Txt_Sg_Segmento_Condutor_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Material_Almox_Fase_Old
        '
        Me.Lbl_Material_Almox_Fase_Old.AutoSize = True
        Me.Lbl_Material_Almox_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Fase_Old.Location = New System.Drawing.Point(6, 64)
        Me.Lbl_Material_Almox_Fase_Old.Name = "Lbl_Material_Almox_Fase_Old"
        Me.Lbl_Material_Almox_Fase_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Material_Almox_Fase_Old.TabIndex = 16
        Me.Lbl_Material_Almox_Fase_Old.Text = "Fase:"
        Me.Lbl_Material_Almox_Fase_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox_Fase_Old
        '
        Me.Txt_Ds_Material_Almox_Fase_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Fase_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Fase_Old.Location = New System.Drawing.Point(183, 60)
        Me.Txt_Ds_Material_Almox_Fase_Old.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Fase_Old.Name = "Txt_Ds_Material_Almox_Fase_Old"
        Me.Txt_Ds_Material_Almox_Fase_Old.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Fase_Old.Size = New System.Drawing.Size(722, 23)
        Me.Txt_Ds_Material_Almox_Fase_Old.TabIndex = 18
        Me.Txt_Ds_Material_Almox_Fase_Old.TabStop = False
        '
        'Txt_Id_Material_Almox_Fase_Old
        '
        Me.Txt_Id_Material_Almox_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Fase_Old.Location = New System.Drawing.Point(54, 60)
        Me.Txt_Id_Material_Almox_Fase_Old.MaxLength = 20
        Me.Txt_Id_Material_Almox_Fase_Old.Name = "Txt_Id_Material_Almox_Fase_Old"
        Me.Txt_Id_Material_Almox_Fase_Old.ReadOnly = True
        Me.Txt_Id_Material_Almox_Fase_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Fase_Old.TabIndex = 17
        Me.Txt_Id_Material_Almox_Fase_Old.TabStop = False

    End Sub

End Class
