Partial Class Frm_Cadastro_Segmento_Media_Tensao
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.Lbl_Tipo_Fase_Conexao.Location = New System.Drawing.Point(7, 97)
        Me.Lbl_Tipo_Fase_Conexao.Name = "Lbl_Tipo_Fase_Conexao"
        Me.Lbl_Tipo_Fase_Conexao.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_Tipo_Fase_Conexao.TabIndex = 30
        Me.Lbl_Tipo_Fase_Conexao.Text = "Fase Conexão:"
        Me.Lbl_Tipo_Fase_Conexao.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Lbl_Nivel_Poste.AutoSize = True
        Me.Lbl_Nivel_Poste.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Nivel_Poste.Location = New System.Drawing.Point(422, 214)
        Me.Lbl_Nivel_Poste.Name = "Lbl_Nivel_Poste"
        Me.Lbl_Nivel_Poste.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Nivel_Poste.TabIndex = 84
        Me.Lbl_Nivel_Poste.Text = "Nível Poste:"
        Me.Lbl_Nivel_Poste.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Tipo_Fase_Conexao.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Txt_Ds_Tipo_Fase_Conexao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fase_Conexao.Location = New System.Drawing.Point(427, 94)
        Me.Txt_Ds_Tipo_Fase_Conexao.MaxLength = 255
        Me.Txt_Ds_Tipo_Fase_Conexao.Name = "Txt_Ds_Tipo_Fase_Conexao"
        Me.Txt_Ds_Tipo_Fase_Conexao.ReadOnly = True
        Me.Txt_Ds_Tipo_Fase_Conexao.Size = New System.Drawing.Size(343, 23)
        Me.Txt_Ds_Tipo_Fase_Conexao.TabIndex = 39
        Me.Txt_Ds_Tipo_Fase_Conexao.TabStop = False
        Me.Txt_Nivel_Poste.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nivel_Poste.Location = New System.Drawing.Point(491, 210)
        Me.Txt_Nivel_Poste.MaxLength = 11
        Me.Txt_Nivel_Poste.Name = "Txt_Nivel_Poste"
        Me.Txt_Nivel_Poste.Size = New System.Drawing.Size(82, 23)
        Me.Txt_Nivel_Poste.TabIndex = 85
        Me.Txt_Nivel_Poste.Text = "0"
        Me.Txt_Nivel_Poste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fase_Conexao.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Tipo_Fase_Conexao.MaxLength = 20
        Me.Txt_Id_Tipo_Fase_Conexao.Name = "Txt_Id_Tipo_Fase_Conexao"
        Me.Txt_Id_Tipo_Fase_Conexao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fase_Conexao.TabIndex = 31
        Me.Txt_Id_Tipo_Fase_Conexao.Text = "0"
        Me.Txt_Id_Tipo_Fase_Conexao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Sg_Tipo_Jumper_Segmento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Jumper_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Tipo_Jumper_Segmento.MaxLength = 2
        Me.Txt_Sg_Tipo_Jumper_Segmento.Name = "Txt_Sg_Tipo_Jumper_Segmento"
        Me.Txt_Sg_Tipo_Jumper_Segmento.ReadOnly = True
        Me.Txt_Sg_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(48, 23)
        Me.Txt_Sg_Tipo_Jumper_Segmento.TabIndex = 28
        Me.Txt_Sg_Tipo_Jumper_Segmento.TabStop = False
        Me.Txt_Sg_Tipo_Jumper_Segmento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Tipo_Jumper_Segmento.AutoSize = True
        Me.Lbl_Tipo_Jumper_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Tipo_Jumper_Segmento.Name = "Lbl_Tipo_Jumper_Segmento"
        Me.Lbl_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Tipo_Jumper_Segmento.TabIndex = 20
        Me.Lbl_Tipo_Jumper_Segmento.Text = "Jumper:"
        Me.Lbl_Tipo_Jumper_Segmento.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Tipo_Jumper_Segmento.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Txt_Ds_Tipo_Jumper_Segmento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Jumper_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(427, 65)
        Me.Txt_Ds_Tipo_Jumper_Segmento.MaxLength = 255
        Me.Txt_Ds_Tipo_Jumper_Segmento.Name = "Txt_Ds_Tipo_Jumper_Segmento"
        Me.Txt_Ds_Tipo_Jumper_Segmento.ReadOnly = True
        Me.Txt_Ds_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(524, 23)
        Me.Txt_Ds_Tipo_Jumper_Segmento.TabIndex = 29
        Me.Txt_Ds_Tipo_Jumper_Segmento.TabStop = False
        Me.Txt_Id_Tipo_Jumper_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Tipo_Jumper_Segmento.MaxLength = 20
        Me.Txt_Id_Tipo_Jumper_Segmento.Name = "Txt_Id_Tipo_Jumper_Segmento"
        Me.Txt_Id_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Jumper_Segmento.TabIndex = 21
        Me.Txt_Id_Tipo_Jumper_Segmento.Text = "0"
        Me.Txt_Id_Tipo_Jumper_Segmento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Sg_Tipo_Natureza_Segmento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Natureza_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Tipo_Natureza_Segmento.MaxLength = 2
        Me.Txt_Sg_Tipo_Natureza_Segmento.Name = "Txt_Sg_Tipo_Natureza_Segmento"
        Me.Txt_Sg_Tipo_Natureza_Segmento.ReadOnly = True
        Me.Txt_Sg_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(48, 23)
        Me.Txt_Sg_Tipo_Natureza_Segmento.TabIndex = 18
        Me.Txt_Sg_Tipo_Natureza_Segmento.TabStop = False
        Me.Txt_Sg_Tipo_Natureza_Segmento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Tipo_Natureza_Segmento.AutoSize = True
        Me.Lbl_Tipo_Natureza_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(7, 39)
        Me.Lbl_Tipo_Natureza_Segmento.Name = "Lbl_Tipo_Natureza_Segmento"
        Me.Lbl_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Tipo_Natureza_Segmento.TabIndex = 10
        Me.Lbl_Tipo_Natureza_Segmento.Text = "Natureza:"
        Me.Lbl_Tipo_Natureza_Segmento.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Tipo_Natureza_Segmento.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Txt_Ds_Tipo_Natureza_Segmento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Natureza_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(427, 36)
        Me.Txt_Ds_Tipo_Natureza_Segmento.MaxLength = 255
        Me.Txt_Ds_Tipo_Natureza_Segmento.Name = "Txt_Ds_Tipo_Natureza_Segmento"
        Me.Txt_Ds_Tipo_Natureza_Segmento.ReadOnly = True
        Me.Txt_Ds_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(524, 23)
        Me.Txt_Ds_Tipo_Natureza_Segmento.TabIndex = 19
        Me.Txt_Ds_Tipo_Natureza_Segmento.TabStop = False
        Me.Txt_Id_Tipo_Natureza_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Tipo_Natureza_Segmento.MaxLength = 20
        Me.Txt_Id_Tipo_Natureza_Segmento.Name = "Txt_Id_Tipo_Natureza_Segmento"
        Me.Txt_Id_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Natureza_Segmento.TabIndex = 11
        Me.Txt_Id_Tipo_Natureza_Segmento.Text = "0"
        Me.Txt_Id_Tipo_Natureza_Segmento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Txt_Ds_Tipo_Trecho_Segmento.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Txt_Ds_Tipo_Trecho_Segmento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Trecho_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(427, 7)
        Me.Txt_Ds_Tipo_Trecho_Segmento.MaxLength = 255
        Me.Txt_Ds_Tipo_Trecho_Segmento.Name = "Txt_Ds_Tipo_Trecho_Segmento"
        Me.Txt_Ds_Tipo_Trecho_Segmento.ReadOnly = True
        Me.Txt_Ds_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(524, 23)
        Me.Txt_Ds_Tipo_Trecho_Segmento.TabIndex = 9
        Me.Txt_Ds_Tipo_Trecho_Segmento.TabStop = False
        Me.Txt_Id_Tipo_Trecho_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Tipo_Trecho_Segmento.MaxLength = 20
        Me.Txt_Id_Tipo_Trecho_Segmento.Name = "Txt_Id_Tipo_Trecho_Segmento"
        Me.Txt_Id_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Trecho_Segmento.TabIndex = 1
        Me.Txt_Id_Tipo_Trecho_Segmento.Text = "0"
        Me.Txt_Id_Tipo_Trecho_Segmento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Lbl_Tipo_Trecho_Segmento.AutoSize = True
        Me.Lbl_Tipo_Trecho_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(7, 10)
        Me.Lbl_Tipo_Trecho_Segmento.Name = "Lbl_Tipo_Trecho_Segmento"
        Me.Lbl_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(87, 15)
        Me.Lbl_Tipo_Trecho_Segmento.TabIndex = 0
        Me.Lbl_Tipo_Trecho_Segmento.Text = "Tipo de Trecho:"
        Me.Lbl_Tipo_Trecho_Segmento.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Lbl_Distancia.AutoSize = True
        Me.Lbl_Distancia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Distancia.Location = New System.Drawing.Point(238, 243)
        Me.Lbl_Distancia.Name = "Lbl_Distancia"
        Me.Lbl_Distancia.Size = New System.Drawing.Size(75, 15)
        Me.Lbl_Distancia.TabIndex = 80
        Me.Lbl_Distancia.Text = "Distância XY:"
        Me.Lbl_Distancia.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Lbl_Vl_Total_Comprimento.AutoSize = True
        Me.Lbl_Vl_Total_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Comprimento.Location = New System.Drawing.Point(7, 243)
        Me.Lbl_Vl_Total_Comprimento.Name = "Lbl_Vl_Total_Comprimento"
        Me.Lbl_Vl_Total_Comprimento.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Vl_Total_Comprimento.TabIndex = 74
        Me.Lbl_Vl_Total_Comprimento.Text = "Comp.Total:"
        Me.Lbl_Vl_Total_Comprimento.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Tcl_Dados_Tpg_Condutores.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Txt_Ds_Tipo_Condutor)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Txt_Sg_Tipo_Condutor)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Lbl_Ds_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Txt_Id_Tipo_Condutor)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Lbl_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Lbl_Material_Almox_Neutro)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Tcl_Dados_Condutor)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Txt_Id_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Txt_Vl_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Txt_Ds_Material_Almox_Neutro)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Txt_Ds_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Txt_Id_Material_Almox_Neutro)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Lbl_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Txt_Ds_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Txt_Sg_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Lbl_Material_Almox_Fase)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Txt_Id_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Txt_Ds_Material_Almox_Fase)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Txt_Id_Material_Almox_Fase)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Btn_Reg_Ult_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Btn_Localiza_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Btn_Reg_Pri_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Btn_Reg_Prox_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Btn_Cadastro_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutores.Controls.Add(Me.Btn_Reg_Ant_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutores.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Condutores.Name = "Tcl_Dados_Tpg_Condutores"
        Me.Tcl_Dados_Tpg_Condutores.Size = New System.Drawing.Size(957, 273)
        Me.Tcl_Dados_Tpg_Condutores.TabIndex = 1
        Me.Tcl_Dados_Tpg_Condutores.Text = "Condutor"
        Me.Txt_Ds_Tipo_Condutor.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Txt_Ds_Tipo_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Condutor.Enabled = False
        Me.Txt_Ds_Tipo_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Condutor.Location = New System.Drawing.Point(885, 7)
        Me.Txt_Ds_Tipo_Condutor.MaxLength = 255
        Me.Txt_Ds_Tipo_Condutor.Name = "Txt_Ds_Tipo_Condutor"
        Me.Txt_Ds_Tipo_Condutor.Size = New System.Drawing.Size(66, 23)
        Me.Txt_Ds_Tipo_Condutor.TabIndex = 6
        Me.Txt_Ds_Tipo_Condutor.TabStop = False
        Me.Txt_Ds_Tipo_Condutor.Text = "Condutor"
        Me.Txt_Ds_Tipo_Condutor.Visible = False
        Me.Txt_Sg_Tipo_Condutor.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Txt_Sg_Tipo_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Condutor.Enabled = False
        Me.Txt_Sg_Tipo_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Condutor.Location = New System.Drawing.Point(841, 7)
        Me.Txt_Sg_Tipo_Condutor.MaxLength = 3
        Me.Txt_Sg_Tipo_Condutor.Name = "Txt_Sg_Tipo_Condutor"
        Me.Txt_Sg_Tipo_Condutor.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Tipo_Condutor.TabIndex = 5
        Me.Txt_Sg_Tipo_Condutor.TabStop = False
        Me.Txt_Sg_Tipo_Condutor.Text = "CDT"
        Me.Txt_Sg_Tipo_Condutor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt_Sg_Tipo_Condutor.Visible = False
        Me.Lbl_Ds_Segmento_Condutor.AutoSize = True
        Me.Lbl_Ds_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Segmento_Condutor.Location = New System.Drawing.Point(7, 64)
        Me.Lbl_Ds_Segmento_Condutor.Name = "Lbl_Ds_Segmento_Condutor"
        Me.Lbl_Ds_Segmento_Condutor.Size = New System.Drawing.Size(96, 15)
        Me.Lbl_Ds_Segmento_Condutor.TabIndex = 16
        Me.Lbl_Ds_Segmento_Condutor.Text = "Descr. Condutor:"
        Me.Lbl_Ds_Segmento_Condutor.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Id_Tipo_Condutor.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Txt_Id_Tipo_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Tipo_Condutor.Enabled = False
        Me.Txt_Id_Tipo_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Condutor.Location = New System.Drawing.Point(792, 7)
        Me.Txt_Id_Tipo_Condutor.MaxLength = 20
        Me.Txt_Id_Tipo_Condutor.Name = "Txt_Id_Tipo_Condutor"
        Me.Txt_Id_Tipo_Condutor.Size = New System.Drawing.Size(49, 23)
        Me.Txt_Id_Tipo_Condutor.TabIndex = 4
        Me.Txt_Id_Tipo_Condutor.TabStop = False
        Me.Txt_Id_Tipo_Condutor.Text = "1"
        Me.Txt_Id_Tipo_Condutor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Tipo_Condutor.Visible = False
        Me.Lbl_Tipo_Classe_Tensao.AutoSize = True
        Me.Lbl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Tipo_Classe_Tensao.Name = "Lbl_Tipo_Classe_Tensao"
        Me.Lbl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(82, 15)
        Me.Lbl_Tipo_Classe_Tensao.TabIndex = 0
        Me.Lbl_Tipo_Classe_Tensao.Text = "Classe Tensão:"
        Me.Lbl_Tipo_Classe_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Lbl_Material_Almox_Neutro.AutoSize = True
        Me.Lbl_Material_Almox_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Neutro.Location = New System.Drawing.Point(7, 118)
        Me.Lbl_Material_Almox_Neutro.Name = "Lbl_Material_Almox_Neutro"
        Me.Lbl_Material_Almox_Neutro.Size = New System.Drawing.Size(92, 15)
        Me.Lbl_Material_Almox_Neutro.TabIndex = 21
        Me.Lbl_Material_Almox_Neutro.Text = "Cód.Alx.Neutro:"
        Me.Lbl_Material_Almox_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Tcl_Dados_Condutor.Controls.Add(Me.Tcl_Dados_Condutor_Tpg_Material)
        Me.Tcl_Dados_Condutor.Controls.Add(Me.Tcl_Dados_Condutor_Tpg_Isolacao)
        Me.Tcl_Dados_Condutor.Controls.Add(Me.Tcl_Dados_Condutor_Tpg_Bitola)
        Me.Tcl_Dados_Condutor.Controls.Add(Me.Tcl_Dados_Condutor_Tpg_Outros)
        Me.Tcl_Dados_Condutor.Location = New System.Drawing.Point(7, 144)
        Me.Tcl_Dados_Condutor.MinimumSize = New System.Drawing.Size(941, 126)
        Me.Tcl_Dados_Condutor.Name = "Tcl_Dados_Condutor"
        Me.Tcl_Dados_Condutor.SelectedIndex = 0
        Me.Tcl_Dados_Condutor.Size = New System.Drawing.Size(941, 126)
        Me.Tcl_Dados_Condutor.TabIndex = 24
        Me.Tcl_Dados_Condutor_Tpg_Material.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Sg_Condutor_Material_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Lbl_Condutor_Material_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Ds_Condutor_Material_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Id_Condutor_Material_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Sg_Condutor_Material_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Lbl_Condutor_Material_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Ds_Condutor_Material_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Id_Condutor_Material_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Sg_Condutor_Material_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Lbl_Condutor_Material_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Ds_Condutor_Material_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Id_Condutor_Material_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Sg_Condutor_Material_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Lbl_Condutor_Material_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Ds_Condutor_Material_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Material.Controls.Add(Me.Txt_Id_Condutor_Material_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Material.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Condutor_Tpg_Material.Name = "Tcl_Dados_Condutor_Tpg_Material"
        Me.Tcl_Dados_Condutor_Tpg_Material.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Condutor_Tpg_Material.Size = New System.Drawing.Size(933, 98)
        Me.Tcl_Dados_Condutor_Tpg_Material.TabIndex = 0
        Me.Tcl_Dados_Condutor_Tpg_Material.Text = "Material"
        Me.Txt_Sg_Condutor_Material_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Material_Neutro.Location = New System.Drawing.Point(190, 72)
        Me.Txt_Sg_Condutor_Material_Neutro.MaxLength = 3
        Me.Txt_Sg_Condutor_Material_Neutro.Name = "Txt_Sg_Condutor_Material_Neutro"
        Me.Txt_Sg_Condutor_Material_Neutro.ReadOnly = True
        Me.Txt_Sg_Condutor_Material_Neutro.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Material_Neutro.TabIndex = 14
        Me.Txt_Sg_Condutor_Material_Neutro.TabStop = False
        Me.Txt_Sg_Condutor_Material_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Condutor_Material_Neutro.AutoSize = True
        Me.Lbl_Condutor_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Material_Neutro.Location = New System.Drawing.Point(8, 76)
        Me.Lbl_Condutor_Material_Neutro.Name = "Lbl_Condutor_Material_Neutro"
        Me.Lbl_Condutor_Material_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Condutor_Material_Neutro.TabIndex = 12
        Me.Lbl_Condutor_Material_Neutro.Text = "Neutro:"
        Me.Lbl_Condutor_Material_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Condutor_Material_Neutro.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Txt_Ds_Condutor_Material_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Material_Neutro.Location = New System.Drawing.Point(233, 72)
        Me.Txt_Ds_Condutor_Material_Neutro.MaxLength = 255
        Me.Txt_Ds_Condutor_Material_Neutro.Name = "Txt_Ds_Condutor_Material_Neutro"
        Me.Txt_Ds_Condutor_Material_Neutro.ReadOnly = True
        Me.Txt_Ds_Condutor_Material_Neutro.Size = New System.Drawing.Size(694, 23)
        Me.Txt_Ds_Condutor_Material_Neutro.TabIndex = 15
        Me.Txt_Ds_Condutor_Material_Neutro.TabStop = False
        Me.Txt_Id_Condutor_Material_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Material_Neutro.Location = New System.Drawing.Point(61, 72)
        Me.Txt_Id_Condutor_Material_Neutro.MaxLength = 20
        Me.Txt_Id_Condutor_Material_Neutro.Name = "Txt_Id_Condutor_Material_Neutro"
        Me.Txt_Id_Condutor_Material_Neutro.ReadOnly = True
        Me.Txt_Id_Condutor_Material_Neutro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Material_Neutro.TabIndex = 13
        Me.Txt_Id_Condutor_Material_Neutro.TabStop = False
        Me.Txt_Id_Condutor_Material_Neutro.Text = "0"
        Me.Txt_Id_Condutor_Material_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Sg_Condutor_Material_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Material_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Material_Fase_3.Location = New System.Drawing.Point(190, 50)
        Me.Txt_Sg_Condutor_Material_Fase_3.MaxLength = 3
        Me.Txt_Sg_Condutor_Material_Fase_3.Name = "Txt_Sg_Condutor_Material_Fase_3"
        Me.Txt_Sg_Condutor_Material_Fase_3.ReadOnly = True
        Me.Txt_Sg_Condutor_Material_Fase_3.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Material_Fase_3.TabIndex = 10
        Me.Txt_Sg_Condutor_Material_Fase_3.TabStop = False
        Me.Txt_Sg_Condutor_Material_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Condutor_Material_Fase_3.AutoSize = True
        Me.Lbl_Condutor_Material_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Material_Fase_3.Location = New System.Drawing.Point(8, 54)
        Me.Lbl_Condutor_Material_Fase_3.Name = "Lbl_Condutor_Material_Fase_3"
        Me.Lbl_Condutor_Material_Fase_3.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Material_Fase_3.TabIndex = 8
        Me.Lbl_Condutor_Material_Fase_3.Text = "Fase 3:"
        Me.Lbl_Condutor_Material_Fase_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Condutor_Material_Fase_3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Txt_Ds_Condutor_Material_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Material_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Material_Fase_3.Location = New System.Drawing.Point(233, 50)
        Me.Txt_Ds_Condutor_Material_Fase_3.MaxLength = 255
        Me.Txt_Ds_Condutor_Material_Fase_3.Name = "Txt_Ds_Condutor_Material_Fase_3"
        Me.Txt_Ds_Condutor_Material_Fase_3.ReadOnly = True
        Me.Txt_Ds_Condutor_Material_Fase_3.Size = New System.Drawing.Size(694, 23)
        Me.Txt_Ds_Condutor_Material_Fase_3.TabIndex = 11
        Me.Txt_Ds_Condutor_Material_Fase_3.TabStop = False
        Me.Txt_Id_Condutor_Material_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Material_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Material_Fase_3.Location = New System.Drawing.Point(61, 50)
        Me.Txt_Id_Condutor_Material_Fase_3.MaxLength = 20
        Me.Txt_Id_Condutor_Material_Fase_3.Name = "Txt_Id_Condutor_Material_Fase_3"
        Me.Txt_Id_Condutor_Material_Fase_3.ReadOnly = True
        Me.Txt_Id_Condutor_Material_Fase_3.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Material_Fase_3.TabIndex = 9
        Me.Txt_Id_Condutor_Material_Fase_3.TabStop = False
        Me.Txt_Id_Condutor_Material_Fase_3.Text = "0"
        Me.Txt_Id_Condutor_Material_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Sg_Condutor_Material_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Material_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Material_Fase_2.Location = New System.Drawing.Point(190, 28)
        Me.Txt_Sg_Condutor_Material_Fase_2.MaxLength = 3
        Me.Txt_Sg_Condutor_Material_Fase_2.Name = "Txt_Sg_Condutor_Material_Fase_2"
        Me.Txt_Sg_Condutor_Material_Fase_2.ReadOnly = True
        Me.Txt_Sg_Condutor_Material_Fase_2.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Material_Fase_2.TabIndex = 6
        Me.Txt_Sg_Condutor_Material_Fase_2.TabStop = False
        Me.Txt_Sg_Condutor_Material_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Condutor_Material_Fase_2.AutoSize = True
        Me.Lbl_Condutor_Material_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Material_Fase_2.Location = New System.Drawing.Point(8, 32)
        Me.Lbl_Condutor_Material_Fase_2.Name = "Lbl_Condutor_Material_Fase_2"
        Me.Lbl_Condutor_Material_Fase_2.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Material_Fase_2.TabIndex = 4
        Me.Lbl_Condutor_Material_Fase_2.Text = "Fase 2:"
        Me.Lbl_Condutor_Material_Fase_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Condutor_Material_Fase_2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Txt_Ds_Condutor_Material_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Material_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Material_Fase_2.Location = New System.Drawing.Point(233, 28)
        Me.Txt_Ds_Condutor_Material_Fase_2.MaxLength = 255
        Me.Txt_Ds_Condutor_Material_Fase_2.Name = "Txt_Ds_Condutor_Material_Fase_2"
        Me.Txt_Ds_Condutor_Material_Fase_2.ReadOnly = True
        Me.Txt_Ds_Condutor_Material_Fase_2.Size = New System.Drawing.Size(694, 23)
        Me.Txt_Ds_Condutor_Material_Fase_2.TabIndex = 7
        Me.Txt_Ds_Condutor_Material_Fase_2.TabStop = False
        Me.Txt_Id_Condutor_Material_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Material_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Material_Fase_2.Location = New System.Drawing.Point(61, 28)
        Me.Txt_Id_Condutor_Material_Fase_2.MaxLength = 20
        Me.Txt_Id_Condutor_Material_Fase_2.Name = "Txt_Id_Condutor_Material_Fase_2"
        Me.Txt_Id_Condutor_Material_Fase_2.ReadOnly = True
        Me.Txt_Id_Condutor_Material_Fase_2.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Material_Fase_2.TabIndex = 5
        Me.Txt_Id_Condutor_Material_Fase_2.TabStop = False
        Me.Txt_Id_Condutor_Material_Fase_2.Text = "0"
        Me.Txt_Id_Condutor_Material_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Sg_Condutor_Material_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Material_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Material_Fase_1.Location = New System.Drawing.Point(190, 6)
        Me.Txt_Sg_Condutor_Material_Fase_1.MaxLength = 3
        Me.Txt_Sg_Condutor_Material_Fase_1.Name = "Txt_Sg_Condutor_Material_Fase_1"
        Me.Txt_Sg_Condutor_Material_Fase_1.ReadOnly = True
        Me.Txt_Sg_Condutor_Material_Fase_1.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Material_Fase_1.TabIndex = 2
        Me.Txt_Sg_Condutor_Material_Fase_1.TabStop = False
        Me.Txt_Sg_Condutor_Material_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Condutor_Material_Fase_1.AutoSize = True
        Me.Lbl_Condutor_Material_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Material_Fase_1.Location = New System.Drawing.Point(8, 10)
        Me.Lbl_Condutor_Material_Fase_1.Name = "Lbl_Condutor_Material_Fase_1"
        Me.Lbl_Condutor_Material_Fase_1.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Material_Fase_1.TabIndex = 0
        Me.Lbl_Condutor_Material_Fase_1.Text = "Fase 1:"
        Me.Lbl_Condutor_Material_Fase_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Condutor_Material_Fase_1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Txt_Ds_Condutor_Material_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Material_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Material_Fase_1.Location = New System.Drawing.Point(233, 6)
        Me.Txt_Ds_Condutor_Material_Fase_1.MaxLength = 255
        Me.Txt_Ds_Condutor_Material_Fase_1.Name = "Txt_Ds_Condutor_Material_Fase_1"
        Me.Txt_Ds_Condutor_Material_Fase_1.ReadOnly = True
        Me.Txt_Ds_Condutor_Material_Fase_1.Size = New System.Drawing.Size(694, 23)
        Me.Txt_Ds_Condutor_Material_Fase_1.TabIndex = 3
        Me.Txt_Ds_Condutor_Material_Fase_1.TabStop = False
        Me.Txt_Id_Condutor_Material_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Material_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Material_Fase_1.Location = New System.Drawing.Point(61, 6)
        Me.Txt_Id_Condutor_Material_Fase_1.MaxLength = 20
        Me.Txt_Id_Condutor_Material_Fase_1.Name = "Txt_Id_Condutor_Material_Fase_1"
        Me.Txt_Id_Condutor_Material_Fase_1.ReadOnly = True
        Me.Txt_Id_Condutor_Material_Fase_1.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Material_Fase_1.TabIndex = 1
        Me.Txt_Id_Condutor_Material_Fase_1.TabStop = False
        Me.Txt_Id_Condutor_Material_Fase_1.Text = "0"
        Me.Txt_Id_Condutor_Material_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Sg_Condutor_Isolacao_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Lbl_Condutor_Isolacao_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Ds_Condutor_Isolacao_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Id_Condutor_Isolacao_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Sg_Condutor_Isolacao_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Lbl_Condutor_Isolacao_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Ds_Condutor_Isolacao_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Id_Condutor_Isolacao_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Sg_Condutor_Isolacao_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Lbl_Condutor_Isolacao_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Ds_Condutor_Isolacao_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Id_Condutor_Isolacao_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Sg_Condutor_Isolacao_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Lbl_Condutor_Isolacao_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Ds_Condutor_Isolacao_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Controls.Add(Me.Txt_Id_Condutor_Isolacao_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Name = "Tcl_Dados_Condutor_Tpg_Isolacao"
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Size = New System.Drawing.Size(933, 98)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.TabIndex = 1
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Text = "Isolação"
        Me.Txt_Sg_Condutor_Isolacao_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(190, 72)
        Me.Txt_Sg_Condutor_Isolacao_Neutro.MaxLength = 3
        Me.Txt_Sg_Condutor_Isolacao_Neutro.Name = "Txt_Sg_Condutor_Isolacao_Neutro"
        Me.Txt_Sg_Condutor_Isolacao_Neutro.ReadOnly = True
        Me.Txt_Sg_Condutor_Isolacao_Neutro.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Isolacao_Neutro.TabIndex = 14
        Me.Txt_Sg_Condutor_Isolacao_Neutro.TabStop = False
        Me.Txt_Sg_Condutor_Isolacao_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Condutor_Isolacao_Neutro.AutoSize = True
        Me.Lbl_Condutor_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(8, 76)
        Me.Lbl_Condutor_Isolacao_Neutro.Name = "Lbl_Condutor_Isolacao_Neutro"
        Me.Lbl_Condutor_Isolacao_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Condutor_Isolacao_Neutro.TabIndex = 12
        Me.Lbl_Condutor_Isolacao_Neutro.Text = "Neutro:"
        Me.Lbl_Condutor_Isolacao_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Txt_Ds_Condutor_Isolacao_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(233, 72)
        Me.Txt_Ds_Condutor_Isolacao_Neutro.MaxLength = 255
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Name = "Txt_Ds_Condutor_Isolacao_Neutro"
        Me.Txt_Ds_Condutor_Isolacao_Neutro.ReadOnly = True
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Size = New System.Drawing.Size(693, 23)
        Me.Txt_Ds_Condutor_Isolacao_Neutro.TabIndex = 15
        Me.Txt_Ds_Condutor_Isolacao_Neutro.TabStop = False
        Me.Txt_Id_Condutor_Isolacao_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(61, 72)
        Me.Txt_Id_Condutor_Isolacao_Neutro.MaxLength = 20
        Me.Txt_Id_Condutor_Isolacao_Neutro.Name = "Txt_Id_Condutor_Isolacao_Neutro"
        Me.Txt_Id_Condutor_Isolacao_Neutro.ReadOnly = True
        Me.Txt_Id_Condutor_Isolacao_Neutro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Isolacao_Neutro.TabIndex = 13
        Me.Txt_Id_Condutor_Isolacao_Neutro.TabStop = False
        Me.Txt_Id_Condutor_Isolacao_Neutro.Text = "0"
        Me.Txt_Id_Condutor_Isolacao_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(190, 50)
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.MaxLength = 3
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.Name = "Txt_Sg_Condutor_Isolacao_Fase_3"
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.ReadOnly = True
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.TabIndex = 10
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.TabStop = False
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Condutor_Isolacao_Fase_3.AutoSize = True
        Me.Lbl_Condutor_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(8, 54)
        Me.Lbl_Condutor_Isolacao_Fase_3.Name = "Lbl_Condutor_Isolacao_Fase_3"
        Me.Lbl_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Isolacao_Fase_3.TabIndex = 8
        Me.Lbl_Condutor_Isolacao_Fase_3.Text = "Fase 3:"
        Me.Lbl_Condutor_Isolacao_Fase_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(233, 50)
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.MaxLength = 255
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Name = "Txt_Ds_Condutor_Isolacao_Fase_3"
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.ReadOnly = True
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(693, 23)
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.TabIndex = 11
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.TabStop = False
        Me.Txt_Id_Condutor_Isolacao_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(61, 50)
        Me.Txt_Id_Condutor_Isolacao_Fase_3.MaxLength = 20
        Me.Txt_Id_Condutor_Isolacao_Fase_3.Name = "Txt_Id_Condutor_Isolacao_Fase_3"
        Me.Txt_Id_Condutor_Isolacao_Fase_3.ReadOnly = True
        Me.Txt_Id_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Isolacao_Fase_3.TabIndex = 9
        Me.Txt_Id_Condutor_Isolacao_Fase_3.TabStop = False
        Me.Txt_Id_Condutor_Isolacao_Fase_3.Text = "0"
        Me.Txt_Id_Condutor_Isolacao_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.Location = New System.Drawing.Point(190, 28)
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.MaxLength = 3
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.Name = "Txt_Sg_Condutor_Isolacao_Fase_2"
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.ReadOnly = True
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.TabIndex = 6
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.TabStop = False
        Me.Txt_Sg_Condutor_Isolacao_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Condutor_Isolacao_Fase_2.AutoSize = True
        Me.Lbl_Condutor_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Isolacao_Fase_2.Location = New System.Drawing.Point(8, 32)
        Me.Lbl_Condutor_Isolacao_Fase_2.Name = "Lbl_Condutor_Isolacao_Fase_2"
        Me.Lbl_Condutor_Isolacao_Fase_2.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Isolacao_Fase_2.TabIndex = 4
        Me.Lbl_Condutor_Isolacao_Fase_2.Text = "Fase 2:"
        Me.Lbl_Condutor_Isolacao_Fase_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.Location = New System.Drawing.Point(233, 28)
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.MaxLength = 255
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.Name = "Txt_Ds_Condutor_Isolacao_Fase_2"
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.ReadOnly = True
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.Size = New System.Drawing.Size(693, 23)
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.TabIndex = 7
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.TabStop = False
        Me.Txt_Id_Condutor_Isolacao_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Isolacao_Fase_2.Location = New System.Drawing.Point(61, 28)
        Me.Txt_Id_Condutor_Isolacao_Fase_2.MaxLength = 20
        Me.Txt_Id_Condutor_Isolacao_Fase_2.Name = "Txt_Id_Condutor_Isolacao_Fase_2"
        Me.Txt_Id_Condutor_Isolacao_Fase_2.ReadOnly = True
        Me.Txt_Id_Condutor_Isolacao_Fase_2.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Isolacao_Fase_2.TabIndex = 5
        Me.Txt_Id_Condutor_Isolacao_Fase_2.TabStop = False
        Me.Txt_Id_Condutor_Isolacao_Fase_2.Text = "0"
        Me.Txt_Id_Condutor_Isolacao_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.BackColor = System.Drawing.SystemColors.Control
    End Sub
End Class
