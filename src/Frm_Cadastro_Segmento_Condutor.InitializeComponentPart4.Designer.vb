Partial Class Frm_Cadastro_Segmento_Condutor
    Inherits System.Windows.Forms.Form

    'O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Condutor_Bitola_Fase_3, "Último Registro")
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_3.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Condutor_Bitola_Fase_3
        '
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_3.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_3.Location = New System.Drawing.Point(218, 64)
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_3.Name = "Btn_Reg_Pri_Condutor_Bitola_Fase_3"
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_3.TabIndex = 23
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Condutor_Bitola_Fase_3, "Primeiro Registro")
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_3.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Condutor_Bitola_Fase_3
        '
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_3.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_3.Location = New System.Drawing.Point(264, 64)
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_3.Name = "Btn_Reg_Prox_Condutor_Bitola_Fase_3"
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_3.TabIndex = 25
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Condutor_Bitola_Fase_3, "Próximo Registro")
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_3.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Condutor_Bitola_Fase_3
        '
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_3.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_3.Location = New System.Drawing.Point(241, 64)
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_3.Name = "Btn_Reg_Ant_Condutor_Bitola_Fase_3"
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_3.TabIndex = 24
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Condutor_Bitola_Fase_3, "Registro Anterior")
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_3.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Condutor_Bitola_Fase_3
        '
        Me.Btn_Cadastro_Condutor_Bitola_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Condutor_Bitola_Fase_3.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Condutor_Bitola_Fase_3.Location = New System.Drawing.Point(310, 64)
        Me.Btn_Cadastro_Condutor_Bitola_Fase_3.Name = "Btn_Cadastro_Condutor_Bitola_Fase_3"
        Me.Btn_Cadastro_Condutor_Bitola_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Condutor_Bitola_Fase_3.TabIndex = 27
        Me.Btn_Cadastro_Condutor_Bitola_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Condutor_Bitola_Fase_3, "Cadastro")
        Me.Btn_Cadastro_Condutor_Bitola_Fase_3.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Condutor_Bitola_Fase_3
        '
        Me.Btn_Localiza_Condutor_Bitola_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Condutor_Bitola_Fase_3.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Condutor_Bitola_Fase_3.Location = New System.Drawing.Point(195, 64)
        Me.Btn_Localiza_Condutor_Bitola_Fase_3.Name = "Btn_Localiza_Condutor_Bitola_Fase_3"
        Me.Btn_Localiza_Condutor_Bitola_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Condutor_Bitola_Fase_3.TabIndex = 22
        Me.Btn_Localiza_Condutor_Bitola_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Condutor_Bitola_Fase_3, "Localiza")
        Me.Btn_Localiza_Condutor_Bitola_Fase_3.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Condutor_Bitola_Fase_2
        '
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_2.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_2.Location = New System.Drawing.Point(287, 35)
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_2.Name = "Btn_Reg_Ult_Condutor_Bitola_Fase_2"
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_2.TabIndex = 16
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Condutor_Bitola_Fase_2, "Último Registro")
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_2.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Condutor_Bitola_Fase_2
        '
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_2.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_2.Location = New System.Drawing.Point(218, 35)
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_2.Name = "Btn_Reg_Pri_Condutor_Bitola_Fase_2"
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_2.TabIndex = 13
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Condutor_Bitola_Fase_2, "Primeiro Registro")
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_2.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Condutor_Bitola_Fase_2
        '
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_2.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_2.Location = New System.Drawing.Point(264, 35)
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_2.Name = "Btn_Reg_Prox_Condutor_Bitola_Fase_2"
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_2.TabIndex = 15
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Condutor_Bitola_Fase_2, "Próximo Registro")
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_2.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Condutor_Bitola_Fase_2
        '
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_2.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_2.Location = New System.Drawing.Point(241, 35)
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_2.Name = "Btn_Reg_Ant_Condutor_Bitola_Fase_2"
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_2.TabIndex = 14
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Condutor_Bitola_Fase_2, "Registro Anterior")
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_2.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Condutor_Bitola_Fase_2
        '
        Me.Btn_Cadastro_Condutor_Bitola_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Condutor_Bitola_Fase_2.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Condutor_Bitola_Fase_2.Location = New System.Drawing.Point(310, 35)
        Me.Btn_Cadastro_Condutor_Bitola_Fase_2.Name = "Btn_Cadastro_Condutor_Bitola_Fase_2"
        Me.Btn_Cadastro_Condutor_Bitola_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Condutor_Bitola_Fase_2.TabIndex = 17
        Me.Btn_Cadastro_Condutor_Bitola_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Condutor_Bitola_Fase_2, "Cadastro")
        Me.Btn_Cadastro_Condutor_Bitola_Fase_2.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Condutor_Bitola_Fase_2
        '
        Me.Btn_Localiza_Condutor_Bitola_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Condutor_Bitola_Fase_2.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Condutor_Bitola_Fase_2.Location = New System.Drawing.Point(195, 35)
        Me.Btn_Localiza_Condutor_Bitola_Fase_2.Name = "Btn_Localiza_Condutor_Bitola_Fase_2"
        Me.Btn_Localiza_Condutor_Bitola_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Condutor_Bitola_Fase_2.TabIndex = 12
        Me.Btn_Localiza_Condutor_Bitola_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Condutor_Bitola_Fase_2, "Localiza")
        Me.Btn_Localiza_Condutor_Bitola_Fase_2.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Condutor_Bitola_Fase_1
        '
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_1.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_1.Location = New System.Drawing.Point(287, 6)
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_1.Name = "Btn_Reg_Ult_Condutor_Bitola_Fase_1"
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_1.TabIndex = 6
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Condutor_Bitola_Fase_1, "Último Registro")
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_1.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Condutor_Bitola_Fase_1
        '
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_1.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_1.Location = New System.Drawing.Point(218, 6)
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_1.Name = "Btn_Reg_Pri_Condutor_Bitola_Fase_1"
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_1.TabIndex = 3
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Condutor_Bitola_Fase_1, "Primeiro Registro")
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_1.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Condutor_Bitola_Fase_1
        '
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_1.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_1.Location = New System.Drawing.Point(264, 6)
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_1.Name = "Btn_Reg_Prox_Condutor_Bitola_Fase_1"
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_1.TabIndex = 5
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Condutor_Bitola_Fase_1, "Próximo Registro")
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_1.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Condutor_Bitola_Fase_1
        '
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_1.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_1.Location = New System.Drawing.Point(241, 6)
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_1.Name = "Btn_Reg_Ant_Condutor_Bitola_Fase_1"
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_1.TabIndex = 4
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Condutor_Bitola_Fase_1, "Registro Anterior")
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_1.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Condutor_Bitola_Fase_1
        '
        Me.Btn_Cadastro_Condutor_Bitola_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Condutor_Bitola_Fase_1.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Condutor_Bitola_Fase_1.Location = New System.Drawing.Point(310, 6)
        Me.Btn_Cadastro_Condutor_Bitola_Fase_1.Name = "Btn_Cadastro_Condutor_Bitola_Fase_1"
        Me.Btn_Cadastro_Condutor_Bitola_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Condutor_Bitola_Fase_1.TabIndex = 7
        Me.Btn_Cadastro_Condutor_Bitola_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Condutor_Bitola_Fase_1, "Cadastro")
        Me.Btn_Cadastro_Condutor_Bitola_Fase_1.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Condutor_Bitola_Fase_1
        '
        Me.Btn_Localiza_Condutor_Bitola_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Condutor_Bitola_Fase_1.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Condutor_Bitola_Fase_1.Location = New System.Drawing.Point(195, 6)
        Me.Btn_Localiza_Condutor_Bitola_Fase_1.Name = "Btn_Localiza_Condutor_Bitola_Fase_1"
        Me.Btn_Localiza_Condutor_Bitola_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Condutor_Bitola_Fase_1.TabIndex = 2
        Me.Btn_Localiza_Condutor_Bitola_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Condutor_Bitola_Fase_1, "Localiza")
        Me.Btn_Localiza_Condutor_Bitola_Fase_1.UseVisualStyleBackColor = True
        '
        'Txt_Vl_Fator_Conversao_Fase
        '
        Me.Txt_Vl_Fator_Conversao_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Fator_Conversao_Fase.Location = New System.Drawing.Point(54, 22)
        Me.Txt_Vl_Fator_Conversao_Fase.MaxLength = 20
        Me.Txt_Vl_Fator_Conversao_Fase.Name = "Txt_Vl_Fator_Conversao_Fase"
        Me.Txt_Vl_Fator_Conversao_Fase.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_Fator_Conversao_Fase.TabIndex = 1
        Me.Txt_Vl_Fator_Conversao_Fase.Text = "0,00000"
        Me.Txt_Vl_Fator_Conversao_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Fator_Conversao_Fase
        '
        Me.Lbl_Vl_Fator_Conversao_Fase.AutoSize = True
        Me.Lbl_Vl_Fator_Conversao_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Fator_Conversao_Fase.Location = New System.Drawing.Point(7, 26)
        Me.Lbl_Vl_Fator_Conversao_Fase.Name = "Lbl_Vl_Fator_Conversao_Fase"
        Me.Lbl_Vl_Fator_Conversao_Fase.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Vl_Fator_Conversao_Fase.TabIndex = 0
        Me.Lbl_Vl_Fator_Conversao_Fase.Text = "Fase:"
        Me.Lbl_Vl_Fator_Conversao_Fase.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Dados_Corrente
        '
        Me.Gbx_Dados_Corrente.Controls.Add(Me.Txt_Vl_Corrente_Maxima)
        Me.Gbx_Dados_Corrente.Controls.Add(Me.Lbl_Vl_Corrente_Maxima)
        Me.Gbx_Dados_Corrente.Controls.Add(Me.Txt_Vl_Corrente_Nominal)
        Me.Gbx_Dados_Corrente.Controls.Add(Me.Lbl_Vl_Corrente_Nominal)
        Me.Gbx_Dados_Corrente.Location = New System.Drawing.Point(495, 19)
        Me.Gbx_Dados_Corrente.Name = "Gbx_Dados_Corrente"
        Me.Gbx_Dados_Corrente.Size = New System.Drawing.Size(161, 83)
        Me.Gbx_Dados_Corrente.TabIndex = 3
        Me.Gbx_Dados_Corrente.TabStop = False
        Me.Gbx_Dados_Corrente.Text = "Corrente"
        '
        'Txt_Vl_Corrente_Maxima
        '
        Me.Txt_Vl_Corrente_Maxima.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Corrente_Maxima.Location = New System.Drawing.Point(76, 51)
        Me.Txt_Vl_Corrente_Maxima.MaxLength = 20
        Me.Txt_Vl_Corrente_Maxima.Name = "Txt_Vl_Corrente_Maxima"
        Me.Txt_Vl_Corrente_Maxima.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_Corrente_Maxima.TabIndex = 3
        Me.Txt_Vl_Corrente_Maxima.Text = "0,00000"
        Me.Txt_Vl_Corrente_Maxima.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Corrente_Maxima
        '
        Me.Lbl_Vl_Corrente_Maxima.AutoSize = True
        Me.Lbl_Vl_Corrente_Maxima.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Corrente_Maxima.Location = New System.Drawing.Point(7, 55)
        Me.Lbl_Vl_Corrente_Maxima.Name = "Lbl_Vl_Corrente_Maxima"
        Me.Lbl_Vl_Corrente_Maxima.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_Vl_Corrente_Maxima.TabIndex = 2
        Me.Lbl_Vl_Corrente_Maxima.Text = "Admissível:"
        Me.Lbl_Vl_Corrente_Maxima.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Corrente_Nominal
        '
        Me.Txt_Vl_Corrente_Nominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Corrente_Nominal.Location = New System.Drawing.Point(76, 22)
        Me.Txt_Vl_Corrente_Nominal.MaxLength = 20
        Me.Txt_Vl_Corrente_Nominal.Name = "Txt_Vl_Corrente_Nominal"
        Me.Txt_Vl_Corrente_Nominal.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_Corrente_Nominal.TabIndex = 1
        Me.Txt_Vl_Corrente_Nominal.Text = "0,00000"
        Me.Txt_Vl_Corrente_Nominal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Corrente_Nominal
        '
        Me.Lbl_Vl_Corrente_Nominal.AutoSize = True
        Me.Lbl_Vl_Corrente_Nominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Corrente_Nominal.Location = New System.Drawing.Point(7, 26)
        Me.Lbl_Vl_Corrente_Nominal.Name = "Lbl_Vl_Corrente_Nominal"
        Me.Lbl_Vl_Corrente_Nominal.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Vl_Corrente_Nominal.TabIndex = 0
        Me.Lbl_Vl_Corrente_Nominal.Text = "Econômica:"
        Me.Lbl_Vl_Corrente_Nominal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Dados_R1_X1_Positiva
        '
        Me.Gbx_Dados_R1_X1_Positiva.Controls.Add(Me.Txt_Vl_X1)
        Me.Gbx_Dados_R1_X1_Positiva.Controls.Add(Me.Lbl_Vl_X1)
        Me.Gbx_Dados_R1_X1_Positiva.Controls.Add(Me.Txt_Vl_R1)
        Me.Gbx_Dados_R1_X1_Positiva.Controls.Add(Me.Lbl_Vl_R1)
        Me.Gbx_Dados_R1_X1_Positiva.Location = New System.Drawing.Point(169, 19)
        Me.Gbx_Dados_R1_X1_Positiva.Name = "Gbx_Dados_R1_X1_Positiva"
        Me.Gbx_Dados_R1_X1_Positiva.Size = New System.Drawing.Size(158, 83)
        Me.Gbx_Dados_R1_X1_Positiva.TabIndex = 1
        Me.Gbx_Dados_R1_X1_Positiva.TabStop = False
        Me.Gbx_Dados_R1_X1_Positiva.Text = "Positiva Omega"
        '
        'Txt_Vl_X1
        '
        Me.Txt_Vl_X1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_X1.Location = New System.Drawing.Point(75, 51)
        Me.Txt_Vl_X1.MaxLength = 20
        Me.Txt_Vl_X1.Name = "Txt_Vl_X1"
        Me.Txt_Vl_X1.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_X1.TabIndex = 3
        Me.Txt_Vl_X1.Text = "0,00000"
        Me.Txt_Vl_X1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_X1
        '
        Me.Lbl_Vl_X1.AutoSize = True
        Me.Lbl_Vl_X1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_X1.Location = New System.Drawing.Point(7, 55)
        Me.Lbl_Vl_X1.Name = "Lbl_Vl_X1"
        Me.Lbl_Vl_X1.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Vl_X1.TabIndex = 2
        Me.Lbl_Vl_X1.Text = "Reatância:"
        Me.Lbl_Vl_X1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_R1
        '
        Me.Txt_Vl_R1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_R1.Location = New System.Drawing.Point(75, 22)
        Me.Txt_Vl_R1.MaxLength = 20
        Me.Txt_Vl_R1.Name = "Txt_Vl_R1"
        Me.Txt_Vl_R1.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_R1.TabIndex = 1
        Me.Txt_Vl_R1.Text = "0,00000"
        Me.Txt_Vl_R1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_R1
        '
        Me.Lbl_Vl_R1.AutoSize = True
        Me.Lbl_Vl_R1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_R1.Location = New System.Drawing.Point(7, 26)
        Me.Lbl_Vl_R1.Name = "Lbl_Vl_R1"
        Me.Lbl_Vl_R1.Size = New System.Drawing.Size(68, 15)
        Me.Lbl_Vl_R1.TabIndex = 0
        Me.Lbl_Vl_R1.Text = "Resistência:"
        Me.Lbl_Vl_R1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 444)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(982, 22)
        Me.Sts_Barra_Situacao.TabIndex = 3
        Me.Sts_Barra_Situacao.Text = "StatusStrip1"
        '
        'Sts_Barra_Situacao_Tssl_Data_Cadastro
        '
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Name = "Sts_Barra_Situacao_Tssl_Data_Cadastro"
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Size = New System.Drawing.Size(140, 17)
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Text = "Cadastrado em:__/__/____"
        '
        'Sts_Barra_Situacao_Tssl_Ultima_Movimentacao
        '
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Name = "Sts_Barra_Situacao_Tssl_Ultima_Movimentacao"
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Size = New System.Drawing.Size(128, 17)
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Text = "Última Movimentação:"
        '
        'Sts_Barra_Situacao_Tssl_Usuario_Data
        '
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data.Name = "Sts_Barra_Situacao_Tssl_Usuario_Data"
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data.Size = New System.Drawing.Size(0, 17)
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Reg_Ult_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Location = New System.Drawing.Point(295, 6)
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Name = "Btn_Reg_Ult_Tipo_Classe_Tensao"
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Classe_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Location = New System.Drawing.Point(226, 6)
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Name = "Btn_Reg_Pri_Tipo_Classe_Tensao"
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Classe_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Location = New System.Drawing.Point(272, 6)
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Name = "Btn_Reg_Prox_Tipo_Classe_Tensao"
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Classe_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Location = New System.Drawing.Point(249, 6)
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Name = "Btn_Reg_Ant_Tipo_Classe_Tensao"
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Classe_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Classe_Tensao
        '
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Location = New System.Drawing.Point(318, 6)
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Name = "Btn_Cadastro_Tipo_Classe_Tensao"
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Classe_Tensao.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Classe_Tensao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Classe_Tensao
        '
        Me.Btn_Localiza_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Classe_Tensao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Classe_Tensao.Location = New System.Drawing.Point(203, 6)
        Me.Btn_Localiza_Tipo_Classe_Tensao.Name = "Btn_Localiza_Tipo_Classe_Tensao"
        Me.Btn_Localiza_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Classe_Tensao.TabIndex = 2
        Me.Btn_Localiza_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Classe_Tensao, "Localiza")
        Me.Btn_Localiza_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Material_Almox_Neutro
        '
        Me.Btn_Reg_Ult_Material_Almox_Neutro.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Material_Almox_Neutro.Location = New System.Drawing.Point(293, 122)
        Me.Btn_Reg_Ult_Material_Almox_Neutro.Name = "Btn_Reg_Ult_Material_Almox_Neutro"
        Me.Btn_Reg_Ult_Material_Almox_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Material_Almox_Neutro.TabIndex = 44
        Me.Btn_Reg_Ult_Material_Almox_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Material_Almox_Neutro, "Último Registro do Material no Almox (Neutro)")
        Me.Btn_Reg_Ult_Material_Almox_Neutro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Material_Almox_Neutro
        '
        Me.Btn_Reg_Pri_Material_Almox_Neutro.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Material_Almox_Neutro.Location = New System.Drawing.Point(224, 122)
        Me.Btn_Reg_Pri_Material_Almox_Neutro.Name = "Btn_Reg_Pri_Material_Almox_Neutro"
        Me.Btn_Reg_Pri_Material_Almox_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Material_Almox_Neutro.TabIndex = 41
        Me.Btn_Reg_Pri_Material_Almox_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Material_Almox_Neutro, "Primeiro Registro do Material no Almox (Neutro)")
        Me.Btn_Reg_Pri_Material_Almox_Neutro.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Condutor_Geometria
        '
        Me.Btn_Localiza_Condutor_Geometria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Condutor_Geometria.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Condutor_Geometria.Location = New System.Drawing.Point(203, 35)
        Me.Btn_Localiza_Condutor_Geometria.Name = "Btn_Localiza_Condutor_Geometria"
        Me.Btn_Localiza_Condutor_Geometria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Condutor_Geometria.TabIndex = 12
        Me.Btn_Localiza_Condutor_Geometria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Condutor_Geometria, "Localiza")
        Me.Btn_Localiza_Condutor_Geometria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Material_Almox_Neutro
        '
        Me.Btn_Reg_Prox_Material_Almox_Neutro.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Material_Almox_Neutro.Location = New System.Drawing.Point(270, 122)
        Me.Btn_Reg_Prox_Material_Almox_Neutro.Name = "Btn_Reg_Prox_Material_Almox_Neutro"
        Me.Btn_Reg_Prox_Material_Almox_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Material_Almox_Neutro.TabIndex = 43
        Me.Btn_Reg_Prox_Material_Almox_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Material_Almox_Neutro, "Próximo Registro do Material no Almox (Neutro)")
        Me.Btn_Reg_Prox_Material_Almox_Neutro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Material_Almox_Neutro
        '
        Me.Btn_Reg_Ant_Material_Almox_Neutro.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Material_Almox_Neutro.Location = New System.Drawing.Point(247, 122)
        Me.Btn_Reg_Ant_Material_Almox_Neutro.Name = "Btn_Reg_Ant_Material_Almox_Neutro"
        Me.Btn_Reg_Ant_Material_Almox_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Material_Almox_Neutro.TabIndex = 42
        Me.Btn_Reg_Ant_Material_Almox_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Material_Almox_Neutro, "Registro Anterior do Material no Almox (Neutro)")
        Me.Btn_Reg_Ant_Material_Almox_Neutro.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Condutor_Geometria
        '
        Me.Btn_Cadastro_Condutor_Geometria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Condutor_Geometria.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Condutor_Geometria.Location = New System.Drawing.Point(318, 35)
        Me.Btn_Cadastro_Condutor_Geometria.Name = "Btn_Cadastro_Condutor_Geometria"
        Me.Btn_Cadastro_Condutor_Geometria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Condutor_Geometria.TabIndex = 17
        Me.Btn_Cadastro_Condutor_Geometria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Condutor_Geometria, "Cadastro")
        Me.Btn_Cadastro_Condutor_Geometria.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Material_Almox_Neutro
        '
        Me.Btn_Localiza_Material_Almox_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Material_Almox_Neutro.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Material_Almox_Neutro.Location = New System.Drawing.Point(201, 122)
        Me.Btn_Localiza_Material_Almox_Neutro.Name = "Btn_Localiza_Material_Almox_Neutro"
        Me.Btn_Localiza_Material_Almox_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Material_Almox_Neutro.TabIndex = 40
        Me.Btn_Localiza_Material_Almox_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Material_Almox_Neutro, "Localiza o Material no Almox (Neutro)")
        Me.Btn_Localiza_Material_Almox_Neutro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Condutor_Geometria
        '
        Me.Btn_Reg_Ant_Condutor_Geometria.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Condutor_Geometria.Location = New System.Drawing.Point(249, 35)
        Me.Btn_Reg_Ant_Condutor_Geometria.Name = "Btn_Reg_Ant_Condutor_Geometria"
        Me.Btn_Reg_Ant_Condutor_Geometria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Condutor_Geometria.TabIndex = 14
        Me.Btn_Reg_Ant_Condutor_Geometria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Condutor_Geometria, "Registro Anterior")
        Me.Btn_Reg_Ant_Condutor_Geometria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Condutor_Geometria
        '
        Me.Btn_Reg_Prox_Condutor_Geometria.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Condutor_Geometria.Location = New System.Drawing.Point(272, 35)
        Me.Btn_Reg_Prox_Condutor_Geometria.Name = "Btn_Reg_Prox_Condutor_Geometria"
        Me.Btn_Reg_Prox_Condutor_Geometria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Condutor_Geometria.TabIndex = 15
        Me.Btn_Reg_Prox_Condutor_Geometria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Condutor_Geometria, "Próximo Registro")
        Me.Btn_Reg_Prox_Condutor_Geometria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Material_Almox_Fase
        '
        Me.Btn_Reg_Ult_Material_Almox_Fase.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Material_Almox_Fase.Location = New System.Drawing.Point(293, 93)
        Me.Btn_Reg_Ult_Material_Almox_Fase.Name = "Btn_Reg_Ult_Material_Almox_Fase"
        Me.Btn_Reg_Ult_Material_Almox_Fase.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Material_Almox_Fase.TabIndex = 36
        Me.Btn_Reg_Ult_Material_Almox_Fase.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Material_Almox_Fase, "Último Registro do Material no Almox (Fase)")
        Me.Btn_Reg_Ult_Material_Almox_Fase.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Condutor_Geometria
        '
        Me.Btn_Reg_Pri_Condutor_Geometria.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Condutor_Geometria.Location = New System.Drawing.Point(226, 35)
        Me.Btn_Reg_Pri_Condutor_Geometria.Name = "Btn_Reg_Pri_Condutor_Geometria"
        Me.Btn_Reg_Pri_Condutor_Geometria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Condutor_Geometria.TabIndex = 13
        Me.Btn_Reg_Pri_Condutor_Geometria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Condutor_Geometria, "Primeiro Registro")
        Me.Btn_Reg_Pri_Condutor_Geometria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Material_Almox_Fase
        '
        Me.Btn_Reg_Pri_Material_Almox_Fase.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Material_Almox_Fase.Location = New System.Drawing.Point(224, 93)
        Me.Btn_Reg_Pri_Material_Almox_Fase.Name = "Btn_Reg_Pri_Material_Almox_Fase"
        Me.Btn_Reg_Pri_Material_Almox_Fase.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Material_Almox_Fase.TabIndex = 33
        Me.Btn_Reg_Pri_Material_Almox_Fase.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Material_Almox_Fase, "Primeiro Registro do Material no Almox (Fase)")
        Me.Btn_Reg_Pri_Material_Almox_Fase.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Condutor_Geometria
        '
        Me.Btn_Reg_Ult_Condutor_Geometria.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Condutor_Geometria.Location = New System.Drawing.Point(295, 35)
        Me.Btn_Reg_Ult_Condutor_Geometria.Name = "Btn_Reg_Ult_Condutor_Geometria"
        Me.Btn_Reg_Ult_Condutor_Geometria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Condutor_Geometria.TabIndex = 16
        Me.Btn_Reg_Ult_Condutor_Geometria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Condutor_Geometria, "Último Registro")
        Me.Btn_Reg_Ult_Condutor_Geometria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Material_Almox_Fase
        '
        Me.Btn_Reg_Prox_Material_Almox_Fase.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Material_Almox_Fase.Location = New System.Drawing.Point(270, 93)
        Me.Btn_Reg_Prox_Material_Almox_Fase.Name = "Btn_Reg_Prox_Material_Almox_Fase"
        Me.Btn_Reg_Prox_Material_Almox_Fase.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Material_Almox_Fase.TabIndex = 35
        Me.Btn_Reg_Prox_Material_Almox_Fase.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Material_Almox_Fase, "Próximo Registro do Material no Almox (Fase)")
        Me.Btn_Reg_Prox_Material_Almox_Fase.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Material_Almox_Fase
        '
        Me.Btn_Reg_Ant_Material_Almox_Fase.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Material_Almox_Fase.Location = New System.Drawing.Point(247, 93)
        Me.Btn_Reg_Ant_Material_Almox_Fase.Name = "Btn_Reg_Ant_Material_Almox_Fase"
        Me.Btn_Reg_Ant_Material_Almox_Fase.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Material_Almox_Fase.TabIndex = 34
        Me.Btn_Reg_Ant_Material_Almox_Fase.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Material_Almox_Fase, "Registro Anterior do Material no Almox (Fase)")
        Me.Btn_Reg_Ant_Material_Almox_Fase.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Condutor_Formacao
        '
        Me.Btn_Localiza_Condutor_Formacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Condutor_Formacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Condutor_Formacao.Location = New System.Drawing.Point(203, 64)
        Me.Btn_Localiza_Condutor_Formacao.Name = "Btn_Localiza_Condutor_Formacao"
        Me.Btn_Localiza_Condutor_Formacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Condutor_Formacao.TabIndex = 22
        Me.Btn_Localiza_Condutor_Formacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Condutor_Formacao, "Localiza")
        Me.Btn_Localiza_Condutor_Formacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Material_Almox_Fase
        '
        Me.Btn_Localiza_Material_Almox_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Material_Almox_Fase.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Material_Almox_Fase.Location = New System.Drawing.Point(201, 93)
        Me.Btn_Localiza_Material_Almox_Fase.Name = "Btn_Localiza_Material_Almox_Fase"
        Me.Btn_Localiza_Material_Almox_Fase.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Material_Almox_Fase.TabIndex = 32
        Me.Btn_Localiza_Material_Almox_Fase.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Material_Almox_Fase, "Localiza o Material no Almox (Fase)")
        Me.Btn_Localiza_Material_Almox_Fase.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Condutor_Formacao
        '
        Me.Btn_Cadastro_Condutor_Formacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Condutor_Formacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Condutor_Formacao.Location = New System.Drawing.Point(318, 64)
        Me.Btn_Cadastro_Condutor_Formacao.Name = "Btn_Cadastro_Condutor_Formacao"
        Me.Btn_Cadastro_Condutor_Formacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Condutor_Formacao.TabIndex = 27
        Me.Btn_Cadastro_Condutor_Formacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Condutor_Formacao, "Cadastro")
        Me.Btn_Cadastro_Condutor_Formacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Condutor_Formacao
        '
        Me.Btn_Reg_Ant_Condutor_Formacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Condutor_Formacao.Location = New System.Drawing.Point(249, 64)
        Me.Btn_Reg_Ant_Condutor_Formacao.Name = "Btn_Reg_Ant_Condutor_Formacao"
        Me.Btn_Reg_Ant_Condutor_Formacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Condutor_Formacao.TabIndex = 24
        Me.Btn_Reg_Ant_Condutor_Formacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Condutor_Formacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Condutor_Formacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Condutor_Formacao
        '
        Me.Btn_Reg_Prox_Condutor_Formacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Condutor_Formacao.Location = New System.Drawing.Point(272, 64)
        Me.Btn_Reg_Prox_Condutor_Formacao.Name = "Btn_Reg_Prox_Condutor_Formacao"
        Me.Btn_Reg_Prox_Condutor_Formacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Condutor_Formacao.TabIndex = 25
        Me.Btn_Reg_Prox_Condutor_Formacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Condutor_Formacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Condutor_Formacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Condutor_Formacao
        '
        Me.Btn_Reg_Ult_Condutor_Formacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Condutor_Formacao.Location = New System.Drawing.Point(295, 64)
        Me.Btn_Reg_Ult_Condutor_Formacao.Name = "Btn_Reg_Ult_Condutor_Formacao"
        Me.Btn_Reg_Ult_Condutor_Formacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Condutor_Formacao.TabIndex = 26
        Me.Btn_Reg_Ult_Condutor_Formacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Condutor_Formacao, "Último Registro")
        Me.Btn_Reg_Ult_Condutor_Formacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Condutor_Formacao
        '
        Me.Btn_Reg_Pri_Condutor_Formacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Condutor_Formacao.Location = New System.Drawing.Point(226, 64)
        Me.Btn_Reg_Pri_Condutor_Formacao.Name = "Btn_Reg_Pri_Condutor_Formacao"
        Me.Btn_Reg_Pri_Condutor_Formacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Condutor_Formacao.TabIndex = 23
        Me.Btn_Reg_Pri_Condutor_Formacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Condutor_Formacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Condutor_Formacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Resistencia_Regulatoria
        '
        Me.Btn_Reg_Ult_Tipo_Resistencia_Regulatoria.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Resistencia_Regulatoria.Location = New System.Drawing.Point(295, 167)
        Me.Btn_Reg_Ult_Tipo_Resistencia_Regulatoria.Name = "Btn_Reg_Ult_Tipo_Resistencia_Regulatoria"
        Me.Btn_Reg_Ult_Tipo_Resistencia_Regulatoria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Resistencia_Regulatoria.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Resistencia_Regulatoria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Resistencia_Regulatoria, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Resistencia_Regulatoria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Resistencia_Regulatoria
        '
        Me.Btn_Reg_Pri_Tipo_Resistencia_Regulatoria.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Resistencia_Regulatoria.Location = New System.Drawing.Point(226, 167)
        Me.Btn_Reg_Pri_Tipo_Resistencia_Regulatoria.Name = "Btn_Reg_Pri_Tipo_Resistencia_Regulatoria"
        Me.Btn_Reg_Pri_Tipo_Resistencia_Regulatoria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Resistencia_Regulatoria.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Resistencia_Regulatoria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Resistencia_Regulatoria, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Resistencia_Regulatoria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Resistencia_Regulatoria
        '
        Me.Btn_Reg_Prox_Tipo_Resistencia_Regulatoria.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Resistencia_Regulatoria.Location = New System.Drawing.Point(272, 167)
        Me.Btn_Reg_Prox_Tipo_Resistencia_Regulatoria.Name = "Btn_Reg_Prox_Tipo_Resistencia_Regulatoria"
        Me.Btn_Reg_Prox_Tipo_Resistencia_Regulatoria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Resistencia_Regulatoria.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Resistencia_Regulatoria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Resistencia_Regulatoria, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Resistencia_Regulatoria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Resistencia_Regulatoria
        '
        Me.Btn_Reg_Ant_Tipo_Resistencia_Regulatoria.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Resistencia_Regulatoria.Location = New System.Drawing.Point(249, 167)
        Me.Btn_Reg_Ant_Tipo_Resistencia_Regulatoria.Name = "Btn_Reg_Ant_Tipo_Resistencia_Regulatoria"
        Me.Btn_Reg_Ant_Tipo_Resistencia_Regulatoria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Resistencia_Regulatoria.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Resistencia_Regulatoria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Resistencia_Regulatoria, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Resistencia_Regulatoria.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Resistencia_Regulatoria
        '
        Me.Btn_Cadastro_Tipo_Resistencia_Regulatoria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Resistencia_Regulatoria.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Resistencia_Regulatoria.Location = New System.Drawing.Point(318, 167)
        Me.Btn_Cadastro_Tipo_Resistencia_Regulatoria.Name = "Btn_Cadastro_Tipo_Resistencia_Regulatoria"
        Me.Btn_Cadastro_Tipo_Resistencia_Regulatoria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Resistencia_Regulatoria.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Resistencia_Regulatoria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Resistencia_Regulatoria, "Cadastro")
        Me.Btn_Cadastro_Tipo_Resistencia_Regulatoria.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Resistencia_Regulatoria
        '
        Me.Btn_Localiza_Tipo_Resistencia_Regulatoria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Resistencia_Regulatoria.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Resistencia_Regulatoria.Location = New System.Drawing.Point(203, 167)
        Me.Btn_Localiza_Tipo_Resistencia_Regulatoria.Name = "Btn_Localiza_Tipo_Resistencia_Regulatoria"
        Me.Btn_Localiza_Tipo_Resistencia_Regulatoria.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Resistencia_Regulatoria.TabIndex = 12
        Me.Btn_Localiza_Tipo_Resistencia_Regulatoria.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Resistencia_Regulatoria, "Localiza")
        Me.Btn_Localiza_Tipo_Resistencia_Regulatoria.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Location = New System.Drawing.Point(295, 196)
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Name = "Btn_Reg_Ult_Tipo_Fases_Polos"
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fases_Polos, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Location = New System.Drawing.Point(226, 196)
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Name = "Btn_Reg_Pri_Tipo_Fases_Polos"
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fases_Polos, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Location = New System.Drawing.Point(272, 196)
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Name = "Btn_Reg_Prox_Tipo_Fases_Polos"
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Fases_Polos, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Location = New System.Drawing.Point(249, 196)
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Name = "Btn_Reg_Ant_Tipo_Fases_Polos"
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Fases_Polos, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.UseVisualStyleBackColor = True

    End Sub

End Class
