Partial Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Lbl_Condutor_Bitola_Fase_2
        '
        Me.Lbl_Condutor_Bitola_Fase_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Bitola_Fase_2
        '
        Me.Txt_Ds_Condutor_Bitola_Fase_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Bitola_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Bitola_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Bitola_Fase_2.Location = New System.Drawing.Point(292, 28)
        Me.Txt_Ds_Condutor_Bitola_Fase_2.MaxLength = 255
        Me.Txt_Ds_Condutor_Bitola_Fase_2.Name = "Txt_Ds_Condutor_Bitola_Fase_2"
        Me.Txt_Ds_Condutor_Bitola_Fase_2.ReadOnly = True
        Me.Txt_Ds_Condutor_Bitola_Fase_2.Size = New System.Drawing.Size(635, 23)
        Me.Txt_Ds_Condutor_Bitola_Fase_2.TabIndex = 7
        Me.Txt_Ds_Condutor_Bitola_Fase_2.TabStop = False
        '
        'Txt_Id_Condutor_Bitola_Fase_2
        '
        Me.Txt_Id_Condutor_Bitola_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Bitola_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Bitola_Fase_2.Location = New System.Drawing.Point(61, 28)
        Me.Txt_Id_Condutor_Bitola_Fase_2.MaxLength = 20
        Me.Txt_Id_Condutor_Bitola_Fase_2.Name = "Txt_Id_Condutor_Bitola_Fase_2"
        Me.Txt_Id_Condutor_Bitola_Fase_2.ReadOnly = True
        Me.Txt_Id_Condutor_Bitola_Fase_2.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Bitola_Fase_2.TabIndex = 5
        Me.Txt_Id_Condutor_Bitola_Fase_2.TabStop = False
        Me.Txt_Id_Condutor_Bitola_Fase_2.Text = "0"
        Me.Txt_Id_Condutor_Bitola_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Condutor_Bitola_Fase_1
        '
        Me.Txt_Sg_Condutor_Bitola_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Bitola_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Bitola_Fase_1.Location = New System.Drawing.Point(190, 6)
        Me.Txt_Sg_Condutor_Bitola_Fase_1.MaxLength = 20
        Me.Txt_Sg_Condutor_Bitola_Fase_1.Name = "Txt_Sg_Condutor_Bitola_Fase_1"
        Me.Txt_Sg_Condutor_Bitola_Fase_1.ReadOnly = True
        Me.Txt_Sg_Condutor_Bitola_Fase_1.Size = New System.Drawing.Size(103, 23)
        Me.Txt_Sg_Condutor_Bitola_Fase_1.TabIndex = 2
        Me.Txt_Sg_Condutor_Bitola_Fase_1.TabStop = False
        Me.Txt_Sg_Condutor_Bitola_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Bitola_Fase_1
        '
        Me.Lbl_Condutor_Bitola_Fase_1.AutoSize = True
        Me.Lbl_Condutor_Bitola_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Bitola_Fase_1.Location = New System.Drawing.Point(8, 9)
        Me.Lbl_Condutor_Bitola_Fase_1.Name = "Lbl_Condutor_Bitola_Fase_1"
        Me.Lbl_Condutor_Bitola_Fase_1.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Bitola_Fase_1.TabIndex = 0
        Me.Lbl_Condutor_Bitola_Fase_1.Text = "Fase 1:"
        Me.Lbl_Condutor_Bitola_Fase_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Bitola_Fase_1
        '
        Me.Txt_Ds_Condutor_Bitola_Fase_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Bitola_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Bitola_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Bitola_Fase_1.Location = New System.Drawing.Point(292, 6)
        Me.Txt_Ds_Condutor_Bitola_Fase_1.MaxLength = 255
        Me.Txt_Ds_Condutor_Bitola_Fase_1.Name = "Txt_Ds_Condutor_Bitola_Fase_1"
        Me.Txt_Ds_Condutor_Bitola_Fase_1.ReadOnly = True
        Me.Txt_Ds_Condutor_Bitola_Fase_1.Size = New System.Drawing.Size(635, 23)
        Me.Txt_Ds_Condutor_Bitola_Fase_1.TabIndex = 3
        Me.Txt_Ds_Condutor_Bitola_Fase_1.TabStop = False
        '
        'Txt_Id_Condutor_Bitola_Fase_1
        '
        Me.Txt_Id_Condutor_Bitola_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Bitola_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Bitola_Fase_1.Location = New System.Drawing.Point(61, 6)
        Me.Txt_Id_Condutor_Bitola_Fase_1.MaxLength = 20
        Me.Txt_Id_Condutor_Bitola_Fase_1.Name = "Txt_Id_Condutor_Bitola_Fase_1"
        Me.Txt_Id_Condutor_Bitola_Fase_1.ReadOnly = True
        Me.Txt_Id_Condutor_Bitola_Fase_1.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Bitola_Fase_1.TabIndex = 1
        Me.Txt_Id_Condutor_Bitola_Fase_1.TabStop = False
        Me.Txt_Id_Condutor_Bitola_Fase_1.Text = "0"
        Me.Txt_Id_Condutor_Bitola_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Condutor_Isolacao_Fase_3
        '
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(233, 50)
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.MaxLength = 255
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Name = "Txt_Ds_Condutor_Isolacao_Fase_3"
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.ReadOnly = True
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(694, 23)
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.TabIndex = 11
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.TabStop = False
        '
        'Txt_Sg_Condutor_Isolacao_Fase_2
        '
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
        '
        'Lbl_Condutor_Isolacao_Fase_2
        '
        Me.Lbl_Condutor_Isolacao_Fase_2.AutoSize = True
        Me.Lbl_Condutor_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Isolacao_Fase_2.Location = New System.Drawing.Point(8, 31)
        Me.Lbl_Condutor_Isolacao_Fase_2.Name = "Lbl_Condutor_Isolacao_Fase_2"
        Me.Lbl_Condutor_Isolacao_Fase_2.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Isolacao_Fase_2.TabIndex = 4
        Me.Lbl_Condutor_Isolacao_Fase_2.Text = "Fase 2:"
        Me.Lbl_Condutor_Isolacao_Fase_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Isolacao_Fase_2
        '
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.Location = New System.Drawing.Point(233, 28)
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.MaxLength = 255
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.Name = "Txt_Ds_Condutor_Isolacao_Fase_2"
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.ReadOnly = True
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.Size = New System.Drawing.Size(694, 23)
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.TabIndex = 7
        Me.Txt_Ds_Condutor_Isolacao_Fase_2.TabStop = False
        '
        'Txt_Id_Condutor_Isolacao_Fase_2
        '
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
        '
        'Txt_Sg_Condutor_Isolacao_Fase_1
        '
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.Location = New System.Drawing.Point(190, 6)
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.MaxLength = 3
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.Name = "Txt_Sg_Condutor_Isolacao_Fase_1"
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.ReadOnly = True
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.TabIndex = 2
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.TabStop = False
        Me.Txt_Sg_Condutor_Isolacao_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Isolacao_Fase_1
        '
        Me.Lbl_Condutor_Isolacao_Fase_1.AutoSize = True
        Me.Lbl_Condutor_Isolacao_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Isolacao_Fase_1.Location = New System.Drawing.Point(8, 9)
        Me.Lbl_Condutor_Isolacao_Fase_1.Name = "Lbl_Condutor_Isolacao_Fase_1"
        Me.Lbl_Condutor_Isolacao_Fase_1.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Isolacao_Fase_1.TabIndex = 0
        Me.Lbl_Condutor_Isolacao_Fase_1.Text = "Fase 1:"
        Me.Lbl_Condutor_Isolacao_Fase_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Isolacao_Fase_1
        '
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.Location = New System.Drawing.Point(233, 6)
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.MaxLength = 255
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.Name = "Txt_Ds_Condutor_Isolacao_Fase_1"
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.ReadOnly = True
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.Size = New System.Drawing.Size(694, 23)
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.TabIndex = 3
        Me.Txt_Ds_Condutor_Isolacao_Fase_1.TabStop = False
        '
        'Txt_Id_Condutor_Isolacao_Fase_1
        '
        Me.Txt_Id_Condutor_Isolacao_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Isolacao_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Isolacao_Fase_1.Location = New System.Drawing.Point(61, 6)
        Me.Txt_Id_Condutor_Isolacao_Fase_1.MaxLength = 20
        Me.Txt_Id_Condutor_Isolacao_Fase_1.Name = "Txt_Id_Condutor_Isolacao_Fase_1"
        Me.Txt_Id_Condutor_Isolacao_Fase_1.ReadOnly = True
        Me.Txt_Id_Condutor_Isolacao_Fase_1.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Isolacao_Fase_1.TabIndex = 1
        Me.Txt_Id_Condutor_Isolacao_Fase_1.TabStop = False
        Me.Txt_Id_Condutor_Isolacao_Fase_1.Text = "0"
        Me.Txt_Id_Condutor_Isolacao_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Jumper_Segmento
        '
        Me.Lbl_Tipo_Jumper_Segmento.AutoSize = True
        Me.Lbl_Tipo_Jumper_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Tipo_Jumper_Segmento.Name = "Lbl_Tipo_Jumper_Segmento"
        Me.Lbl_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Tipo_Jumper_Segmento.TabIndex = 20
        Me.Lbl_Tipo_Jumper_Segmento.Text = "Jumper:"
        Me.Lbl_Tipo_Jumper_Segmento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Proprietario
        '
        Me.Txt_Ds_Proprietario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario.Location = New System.Drawing.Point(412, 152)
        Me.Txt_Ds_Proprietario.MaxLength = 255
        Me.Txt_Ds_Proprietario.Name = "Txt_Ds_Proprietario"
        Me.Txt_Ds_Proprietario.ReadOnly = True
        Me.Txt_Ds_Proprietario.Size = New System.Drawing.Size(539, 23)
        Me.Txt_Ds_Proprietario.TabIndex = 59
        Me.Txt_Ds_Proprietario.TabStop = False
        '
        'Txt_Ds_Tipo_Jumper_Segmento
        '
        Me.Txt_Ds_Tipo_Jumper_Segmento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Jumper_Segmento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Jumper_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(427, 65)
        Me.Txt_Ds_Tipo_Jumper_Segmento.MaxLength = 255
        Me.Txt_Ds_Tipo_Jumper_Segmento.Name = "Txt_Ds_Tipo_Jumper_Segmento"
        Me.Txt_Ds_Tipo_Jumper_Segmento.ReadOnly = True
        Me.Txt_Ds_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(524, 23)
        Me.Txt_Ds_Tipo_Jumper_Segmento.TabIndex = 29
        Me.Txt_Ds_Tipo_Jumper_Segmento.TabStop = False
        '
        'Tcl_Dados_Condutor_Tpg_Outros
        '
        Me.Tcl_Dados_Condutor_Tpg_Outros.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Condutor_Tpg_Outros.Controls.Add(Me.Gbx_Dados_Fator_Conversao)
        Me.Tcl_Dados_Condutor_Tpg_Outros.Controls.Add(Me.Gbx_Dados_Tracao_Projeto)
        Me.Tcl_Dados_Condutor_Tpg_Outros.Controls.Add(Me.Gbx_Dados_Corrente)
        Me.Tcl_Dados_Condutor_Tpg_Outros.Controls.Add(Me.Gbx_Dados_RN_XN_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Outros.Controls.Add(Me.Gbx_Dados_R1_X1_Positiva)
        Me.Tcl_Dados_Condutor_Tpg_Outros.Controls.Add(Me.Gbx_Dados_R0_X0_Zero)
        Me.Tcl_Dados_Condutor_Tpg_Outros.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Condutor_Tpg_Outros.Name = "Tcl_Dados_Condutor_Tpg_Outros"
        Me.Tcl_Dados_Condutor_Tpg_Outros.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Condutor_Tpg_Outros.Size = New System.Drawing.Size(936, 98)
        Me.Tcl_Dados_Condutor_Tpg_Outros.TabIndex = 3
        Me.Tcl_Dados_Condutor_Tpg_Outros.Text = "Outros"
        '
        'Gbx_Dados_Fator_Conversao
        '
        Me.Gbx_Dados_Fator_Conversao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Dados_Fator_Conversao.Controls.Add(Me.Lbl_Vl_Fator_Conversao_Fase)
        Me.Gbx_Dados_Fator_Conversao.Controls.Add(Me.Txt_Vl_Fator_Conversao_Neutro)
        Me.Gbx_Dados_Fator_Conversao.Controls.Add(Me.Lbl_Vl_Fator_Conversao_Neutro)
        Me.Gbx_Dados_Fator_Conversao.Controls.Add(Me.Txt_Vl_Fator_Conversao_Fase)
        Me.Gbx_Dados_Fator_Conversao.Location = New System.Drawing.Point(790, 6)
        Me.Gbx_Dados_Fator_Conversao.MinimumSize = New System.Drawing.Size(136, 83)
        Me.Gbx_Dados_Fator_Conversao.Name = "Gbx_Dados_Fator_Conversao"
        Me.Gbx_Dados_Fator_Conversao.Size = New System.Drawing.Size(136, 83)
        Me.Gbx_Dados_Fator_Conversao.TabIndex = 5
        Me.Gbx_Dados_Fator_Conversao.TabStop = False
        Me.Gbx_Dados_Fator_Conversao.Text = "Fator Conversão"
        '
        'Lbl_Vl_Fator_Conversao_Fase
        '
        Me.Lbl_Vl_Fator_Conversao_Fase.AutoSize = True
        Me.Lbl_Vl_Fator_Conversao_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Fator_Conversao_Fase.Location = New System.Drawing.Point(5, 26)
        Me.Lbl_Vl_Fator_Conversao_Fase.Name = "Lbl_Vl_Fator_Conversao_Fase"
        Me.Lbl_Vl_Fator_Conversao_Fase.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Vl_Fator_Conversao_Fase.TabIndex = 0
        Me.Lbl_Vl_Fator_Conversao_Fase.Text = "Fase:"
        Me.Lbl_Vl_Fator_Conversao_Fase.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Fator_Conversao_Neutro
        '
        Me.Txt_Vl_Fator_Conversao_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vl_Fator_Conversao_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Fator_Conversao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Fator_Conversao_Neutro.Location = New System.Drawing.Point(51, 51)
        Me.Txt_Vl_Fator_Conversao_Neutro.MaxLength = 20
        Me.Txt_Vl_Fator_Conversao_Neutro.Name = "Txt_Vl_Fator_Conversao_Neutro"
        Me.Txt_Vl_Fator_Conversao_Neutro.ReadOnly = True
        Me.Txt_Vl_Fator_Conversao_Neutro.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_Fator_Conversao_Neutro.TabIndex = 3
        Me.Txt_Vl_Fator_Conversao_Neutro.TabStop = False
        Me.Txt_Vl_Fator_Conversao_Neutro.Text = "0,00000"
        Me.Txt_Vl_Fator_Conversao_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Fator_Conversao_Neutro
        '
        Me.Lbl_Vl_Fator_Conversao_Neutro.AutoSize = True
        Me.Lbl_Vl_Fator_Conversao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Fator_Conversao_Neutro.Location = New System.Drawing.Point(5, 55)
        Me.Lbl_Vl_Fator_Conversao_Neutro.Name = "Lbl_Vl_Fator_Conversao_Neutro"
        Me.Lbl_Vl_Fator_Conversao_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Vl_Fator_Conversao_Neutro.TabIndex = 2
        Me.Lbl_Vl_Fator_Conversao_Neutro.Text = "Neutro:"
        Me.Lbl_Vl_Fator_Conversao_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Fator_Conversao_Fase
        '
        Me.Txt_Vl_Fator_Conversao_Fase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vl_Fator_Conversao_Fase.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Fator_Conversao_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Fator_Conversao_Fase.Location = New System.Drawing.Point(51, 22)
        Me.Txt_Vl_Fator_Conversao_Fase.MaxLength = 20
        Me.Txt_Vl_Fator_Conversao_Fase.Name = "Txt_Vl_Fator_Conversao_Fase"
        Me.Txt_Vl_Fator_Conversao_Fase.ReadOnly = True
        Me.Txt_Vl_Fator_Conversao_Fase.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_Fator_Conversao_Fase.TabIndex = 1
        Me.Txt_Vl_Fator_Conversao_Fase.TabStop = False
        Me.Txt_Vl_Fator_Conversao_Fase.Text = "0,00000"
        Me.Txt_Vl_Fator_Conversao_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Dados_Tracao_Projeto
        '
        Me.Gbx_Dados_Tracao_Projeto.Controls.Add(Me.Txt_Vl_Tracao_Projeto_Neutro)
        Me.Gbx_Dados_Tracao_Projeto.Controls.Add(Me.Lbl_Vl_Tracao_Projeto_Neutro)
        Me.Gbx_Dados_Tracao_Projeto.Controls.Add(Me.Txt_Vl_Tracao_Projeto_Fase)
        Me.Gbx_Dados_Tracao_Projeto.Controls.Add(Me.Lbl_Vl_Tracao_Projeto_Fase)
        Me.Gbx_Dados_Tracao_Projeto.Location = New System.Drawing.Point(649, 6)
        Me.Gbx_Dados_Tracao_Projeto.Name = "Gbx_Dados_Tracao_Projeto"
        Me.Gbx_Dados_Tracao_Projeto.Size = New System.Drawing.Size(136, 83)
        Me.Gbx_Dados_Tracao_Projeto.TabIndex = 4
        Me.Gbx_Dados_Tracao_Projeto.TabStop = False
        Me.Gbx_Dados_Tracao_Projeto.Text = "Tração Projeto (KGF)"
        '
        'Txt_Vl_Tracao_Projeto_Neutro
        '
        Me.Txt_Vl_Tracao_Projeto_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tracao_Projeto_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tracao_Projeto_Neutro.Location = New System.Drawing.Point(51, 51)
        Me.Txt_Vl_Tracao_Projeto_Neutro.MaxLength = 20
        Me.Txt_Vl_Tracao_Projeto_Neutro.Name = "Txt_Vl_Tracao_Projeto_Neutro"
        Me.Txt_Vl_Tracao_Projeto_Neutro.ReadOnly = True
        Me.Txt_Vl_Tracao_Projeto_Neutro.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_Tracao_Projeto_Neutro.TabIndex = 3
        Me.Txt_Vl_Tracao_Projeto_Neutro.TabStop = False
        Me.Txt_Vl_Tracao_Projeto_Neutro.Text = "0,00000"
        Me.Txt_Vl_Tracao_Projeto_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Tracao_Projeto_Neutro
        '
        Me.Lbl_Vl_Tracao_Projeto_Neutro.AutoSize = True
        Me.Lbl_Vl_Tracao_Projeto_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Tracao_Projeto_Neutro.Location = New System.Drawing.Point(5, 55)
        Me.Lbl_Vl_Tracao_Projeto_Neutro.Name = "Lbl_Vl_Tracao_Projeto_Neutro"
        Me.Lbl_Vl_Tracao_Projeto_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Vl_Tracao_Projeto_Neutro.TabIndex = 2
        Me.Lbl_Vl_Tracao_Projeto_Neutro.Text = "Neutro:"
        Me.Lbl_Vl_Tracao_Projeto_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Tracao_Projeto_Fase
        '
        Me.Txt_Vl_Tracao_Projeto_Fase.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tracao_Projeto_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tracao_Projeto_Fase.Location = New System.Drawing.Point(51, 22)
        Me.Txt_Vl_Tracao_Projeto_Fase.MaxLength = 20
        Me.Txt_Vl_Tracao_Projeto_Fase.Name = "Txt_Vl_Tracao_Projeto_Fase"
        Me.Txt_Vl_Tracao_Projeto_Fase.ReadOnly = True
        Me.Txt_Vl_Tracao_Projeto_Fase.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_Tracao_Projeto_Fase.TabIndex = 1
        Me.Txt_Vl_Tracao_Projeto_Fase.TabStop = False
        Me.Txt_Vl_Tracao_Projeto_Fase.Text = "0,00000"
        Me.Txt_Vl_Tracao_Projeto_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Tracao_Projeto_Fase
        '
        Me.Lbl_Vl_Tracao_Projeto_Fase.AutoSize = True
        Me.Lbl_Vl_Tracao_Projeto_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Tracao_Projeto_Fase.Location = New System.Drawing.Point(5, 26)
        Me.Lbl_Vl_Tracao_Projeto_Fase.Name = "Lbl_Vl_Tracao_Projeto_Fase"
        Me.Lbl_Vl_Tracao_Projeto_Fase.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Vl_Tracao_Projeto_Fase.TabIndex = 0
        Me.Lbl_Vl_Tracao_Projeto_Fase.Text = "Fase:"
        Me.Lbl_Vl_Tracao_Projeto_Fase.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Dados_Corrente
        '
        Me.Gbx_Dados_Corrente.Controls.Add(Me.Txt_Vl_Corrente_Maxima)
        Me.Gbx_Dados_Corrente.Controls.Add(Me.Lbl_Vl_Corrente_Maxima)
        Me.Gbx_Dados_Corrente.Controls.Add(Me.Txt_Vl_Corrente_Nominal)
        Me.Gbx_Dados_Corrente.Controls.Add(Me.Lbl_Vl_Corrente_Nominal)
        Me.Gbx_Dados_Corrente.Location = New System.Drawing.Point(487, 6)
        Me.Gbx_Dados_Corrente.Name = "Gbx_Dados_Corrente"
        Me.Gbx_Dados_Corrente.Size = New System.Drawing.Size(157, 83)
        Me.Gbx_Dados_Corrente.TabIndex = 3
        Me.Gbx_Dados_Corrente.TabStop = False
        Me.Gbx_Dados_Corrente.Text = "Corrente"
        '
        'Txt_Vl_Corrente_Maxima
        '
        Me.Txt_Vl_Corrente_Maxima.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Corrente_Maxima.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Corrente_Maxima.Location = New System.Drawing.Point(73, 51)
        Me.Txt_Vl_Corrente_Maxima.MaxLength = 20
        Me.Txt_Vl_Corrente_Maxima.Name = "Txt_Vl_Corrente_Maxima"
        Me.Txt_Vl_Corrente_Maxima.ReadOnly = True
        Me.Txt_Vl_Corrente_Maxima.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_Corrente_Maxima.TabIndex = 3
        Me.Txt_Vl_Corrente_Maxima.TabStop = False
        Me.Txt_Vl_Corrente_Maxima.Text = "0,00000"
        Me.Txt_Vl_Corrente_Maxima.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Corrente_Maxima
        '
        Me.Lbl_Vl_Corrente_Maxima.AutoSize = True
        Me.Lbl_Vl_Corrente_Maxima.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Corrente_Maxima.Location = New System.Drawing.Point(5, 55)
        Me.Lbl_Vl_Corrente_Maxima.Name = "Lbl_Vl_Corrente_Maxima"
        Me.Lbl_Vl_Corrente_Maxima.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_Vl_Corrente_Maxima.TabIndex = 2
        Me.Lbl_Vl_Corrente_Maxima.Text = "Admissível:"
        Me.Lbl_Vl_Corrente_Maxima.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Corrente_Nominal
        '
        Me.Txt_Vl_Corrente_Nominal.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Corrente_Nominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Corrente_Nominal.Location = New System.Drawing.Point(73, 22)
        Me.Txt_Vl_Corrente_Nominal.MaxLength = 20
        Me.Txt_Vl_Corrente_Nominal.Name = "Txt_Vl_Corrente_Nominal"
        Me.Txt_Vl_Corrente_Nominal.ReadOnly = True
        Me.Txt_Vl_Corrente_Nominal.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_Corrente_Nominal.TabIndex = 1
        Me.Txt_Vl_Corrente_Nominal.TabStop = False
        Me.Txt_Vl_Corrente_Nominal.Text = "0,00000"
        Me.Txt_Vl_Corrente_Nominal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Corrente_Nominal
        '
        Me.Lbl_Vl_Corrente_Nominal.AutoSize = True
        Me.Lbl_Vl_Corrente_Nominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Corrente_Nominal.Location = New System.Drawing.Point(5, 26)
        Me.Lbl_Vl_Corrente_Nominal.Name = "Lbl_Vl_Corrente_Nominal"
        Me.Lbl_Vl_Corrente_Nominal.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Vl_Corrente_Nominal.TabIndex = 0
        Me.Lbl_Vl_Corrente_Nominal.Text = "Econômica:"
        Me.Lbl_Vl_Corrente_Nominal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Dados_RN_XN_Neutro
        '
        Me.Gbx_Dados_RN_XN_Neutro.Controls.Add(Me.Txt_Vl_XN)
        Me.Gbx_Dados_RN_XN_Neutro.Controls.Add(Me.Lbl_Vl_XN)
        Me.Gbx_Dados_RN_XN_Neutro.Controls.Add(Me.Txt_Vl_RN)
        Me.Gbx_Dados_RN_XN_Neutro.Controls.Add(Me.Lbl_Vl_RN)
        Me.Gbx_Dados_RN_XN_Neutro.Location = New System.Drawing.Point(326, 6)
        Me.Gbx_Dados_RN_XN_Neutro.Name = "Gbx_Dados_RN_XN_Neutro"
        Me.Gbx_Dados_RN_XN_Neutro.Size = New System.Drawing.Size(156, 83)
        Me.Gbx_Dados_RN_XN_Neutro.TabIndex = 2
        Me.Gbx_Dados_RN_XN_Neutro.TabStop = False
        Me.Gbx_Dados_RN_XN_Neutro.Text = "Neutro Omega"
        '
        'Txt_Vl_XN
        '
        Me.Txt_Vl_XN.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_XN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_XN.Location = New System.Drawing.Point(72, 51)
        Me.Txt_Vl_XN.MaxLength = 20
        Me.Txt_Vl_XN.Name = "Txt_Vl_XN"
        Me.Txt_Vl_XN.ReadOnly = True
        Me.Txt_Vl_XN.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_XN.TabIndex = 3
        Me.Txt_Vl_XN.TabStop = False
        Me.Txt_Vl_XN.Text = "0,00000"
        Me.Txt_Vl_XN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_XN
        '
        Me.Lbl_Vl_XN.AutoSize = True
        Me.Lbl_Vl_XN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_XN.Location = New System.Drawing.Point(5, 55)
        Me.Lbl_Vl_XN.Name = "Lbl_Vl_XN"
        Me.Lbl_Vl_XN.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Vl_XN.TabIndex = 2
        Me.Lbl_Vl_XN.Text = "Reatância:"
        Me.Lbl_Vl_XN.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_RN
        '
        Me.Txt_Vl_RN.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_RN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_RN.Location = New System.Drawing.Point(72, 22)
        Me.Txt_Vl_RN.MaxLength = 20
        Me.Txt_Vl_RN.Name = "Txt_Vl_RN"
        Me.Txt_Vl_RN.ReadOnly = True
        Me.Txt_Vl_RN.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_RN.TabIndex = 1
        Me.Txt_Vl_RN.TabStop = False
        Me.Txt_Vl_RN.Text = "0,00000"
        Me.Txt_Vl_RN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_RN
        '
        Me.Lbl_Vl_RN.AutoSize = True
        Me.Lbl_Vl_RN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_RN.Location = New System.Drawing.Point(5, 26)
        Me.Lbl_Vl_RN.Name = "Lbl_Vl_RN"
        Me.Lbl_Vl_RN.Size = New System.Drawing.Size(68, 15)
        Me.Lbl_Vl_RN.TabIndex = 0
        Me.Lbl_Vl_RN.Text = "Resistência:"
        Me.Lbl_Vl_RN.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Dados_R1_X1_Positiva
        '
        Me.Gbx_Dados_R1_X1_Positiva.Controls.Add(Me.Txt_Vl_X1)
        Me.Gbx_Dados_R1_X1_Positiva.Controls.Add(Me.Lbl_Vl_X1)
        Me.Gbx_Dados_R1_X1_Positiva.Controls.Add(Me.Txt_Vl_R1)
        Me.Gbx_Dados_R1_X1_Positiva.Controls.Add(Me.Lbl_Vl_R1)
        Me.Gbx_Dados_R1_X1_Positiva.Location = New System.Drawing.Point(165, 6)
        Me.Gbx_Dados_R1_X1_Positiva.Name = "Gbx_Dados_R1_X1_Positiva"
        Me.Gbx_Dados_R1_X1_Positiva.Size = New System.Drawing.Size(156, 83)
        Me.Gbx_Dados_R1_X1_Positiva.TabIndex = 1
        Me.Gbx_Dados_R1_X1_Positiva.TabStop = False
        Me.Gbx_Dados_R1_X1_Positiva.Text = "Positiva Omega"
        '
        'Txt_Vl_X1
        '
        Me.Txt_Vl_X1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_X1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_X1.Location = New System.Drawing.Point(72, 51)
        Me.Txt_Vl_X1.MaxLength = 20
        Me.Txt_Vl_X1.Name = "Txt_Vl_X1"
        Me.Txt_Vl_X1.ReadOnly = True
        Me.Txt_Vl_X1.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_X1.TabIndex = 3
        Me.Txt_Vl_X1.TabStop = False
        Me.Txt_Vl_X1.Text = "0,00000"
        Me.Txt_Vl_X1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_X1
        '
        Me.Lbl_Vl_X1.AutoSize = True
        Me.Lbl_Vl_X1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_X1.Location = New System.Drawing.Point(5, 55)
        Me.Lbl_Vl_X1.Name = "Lbl_Vl_X1"
        Me.Lbl_Vl_X1.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Vl_X1.TabIndex = 2
        Me.Lbl_Vl_X1.Text = "Reatância:"
        Me.Lbl_Vl_X1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_R1
        '
        Me.Txt_Vl_R1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_R1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_R1.Location = New System.Drawing.Point(72, 22)
        Me.Txt_Vl_R1.MaxLength = 20
        Me.Txt_Vl_R1.Name = "Txt_Vl_R1"
        Me.Txt_Vl_R1.ReadOnly = True
        Me.Txt_Vl_R1.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_R1.TabIndex = 1
        Me.Txt_Vl_R1.TabStop = False
        Me.Txt_Vl_R1.Text = "0,00000"
        Me.Txt_Vl_R1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_R1
        '
        Me.Lbl_Vl_R1.AutoSize = True
        Me.Lbl_Vl_R1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_R1.Location = New System.Drawing.Point(5, 26)
        Me.Lbl_Vl_R1.Name = "Lbl_Vl_R1"
        Me.Lbl_Vl_R1.Size = New System.Drawing.Size(68, 15)
        Me.Lbl_Vl_R1.TabIndex = 0
        Me.Lbl_Vl_R1.Text = "Resistência:"
        Me.Lbl_Vl_R1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Dados_R0_X0_Zero
        '
        Me.Gbx_Dados_R0_X0_Zero.Controls.Add(Me.Txt_Vl_X0)
        Me.Gbx_Dados_R0_X0_Zero.Controls.Add(Me.Lbl_Vl_X0)
        Me.Gbx_Dados_R0_X0_Zero.Controls.Add(Me.Txt_Vl_R0)
        Me.Gbx_Dados_R0_X0_Zero.Controls.Add(Me.Lbl_Vl_R0)
        Me.Gbx_Dados_R0_X0_Zero.Location = New System.Drawing.Point(4, 6)
        Me.Gbx_Dados_R0_X0_Zero.Name = "Gbx_Dados_R0_X0_Zero"
        Me.Gbx_Dados_R0_X0_Zero.Size = New System.Drawing.Size(156, 83)
        Me.Gbx_Dados_R0_X0_Zero.TabIndex = 0
        Me.Gbx_Dados_R0_X0_Zero.TabStop = False
        Me.Gbx_Dados_R0_X0_Zero.Text = "Em Zero Omega"
        '
        'Txt_Vl_X0
        '
        Me.Txt_Vl_X0.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_X0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_X0.Location = New System.Drawing.Point(72, 51)
        Me.Txt_Vl_X0.MaxLength = 20
        Me.Txt_Vl_X0.Name = "Txt_Vl_X0"
        Me.Txt_Vl_X0.ReadOnly = True
        Me.Txt_Vl_X0.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_X0.TabIndex = 3
        Me.Txt_Vl_X0.TabStop = False
        Me.Txt_Vl_X0.Text = "0,00000"
        Me.Txt_Vl_X0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_X0
        '
        Me.Lbl_Vl_X0.AutoSize = True
        Me.Lbl_Vl_X0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_X0.Location = New System.Drawing.Point(5, 55)
        Me.Lbl_Vl_X0.Name = "Lbl_Vl_X0"
        Me.Lbl_Vl_X0.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Vl_X0.TabIndex = 2
        Me.Lbl_Vl_X0.Text = "Reatância:"
        Me.Lbl_Vl_X0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_R0
        '
        Me.Txt_Vl_R0.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_R0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_R0.Location = New System.Drawing.Point(72, 22)
        Me.Txt_Vl_R0.MaxLength = 20
        Me.Txt_Vl_R0.Name = "Txt_Vl_R0"
        Me.Txt_Vl_R0.ReadOnly = True
        Me.Txt_Vl_R0.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Vl_R0.TabIndex = 1
        Me.Txt_Vl_R0.TabStop = False
        Me.Txt_Vl_R0.Text = "0,00000"
        Me.Txt_Vl_R0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_R0
        '
        Me.Lbl_Vl_R0.AutoSize = True
        Me.Lbl_Vl_R0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_R0.Location = New System.Drawing.Point(5, 26)
        Me.Lbl_Vl_R0.Name = "Lbl_Vl_R0"
        Me.Lbl_Vl_R0.Size = New System.Drawing.Size(68, 15)
        Me.Lbl_Vl_R0.TabIndex = 0
        Me.Lbl_Vl_R0.Text = "Resistência:"
        Me.Lbl_Vl_R0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Material_Almox_Neutro
        '
        Me.Lbl_Material_Almox_Neutro.AutoSize = True
        Me.Lbl_Material_Almox_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Neutro.Location = New System.Drawing.Point(7, 119)
        Me.Lbl_Material_Almox_Neutro.Name = "Lbl_Material_Almox_Neutro"
        Me.Lbl_Material_Almox_Neutro.Size = New System.Drawing.Size(92, 15)
        Me.Lbl_Material_Almox_Neutro.TabIndex = 21
        Me.Lbl_Material_Almox_Neutro.Text = "Cód.Alx.Neutro:"
        Me.Lbl_Material_Almox_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox_Neutro
        '
        Me.Txt_Ds_Material_Almox_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Neutro.Location = New System.Drawing.Point(233, 114)
        Me.Txt_Ds_Material_Almox_Neutro.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Neutro.Name = "Txt_Ds_Material_Almox_Neutro"
        Me.Txt_Ds_Material_Almox_Neutro.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Neutro.Size = New System.Drawing.Size(718, 23)
        Me.Txt_Ds_Material_Almox_Neutro.TabIndex = 23
        Me.Txt_Ds_Material_Almox_Neutro.TabStop = False
        '
        'Txt_Id_Material_Almox_Neutro
        '
        Me.Txt_Id_Material_Almox_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Neutro.Location = New System.Drawing.Point(104, 114)
        Me.Txt_Id_Material_Almox_Neutro.MaxLength = 20
        Me.Txt_Id_Material_Almox_Neutro.Name = "Txt_Id_Material_Almox_Neutro"
        Me.Txt_Id_Material_Almox_Neutro.ReadOnly = True
        Me.Txt_Id_Material_Almox_Neutro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Neutro.TabIndex = 22
        Me.Txt_Id_Material_Almox_Neutro.TabStop = False
        Me.Txt_Id_Material_Almox_Neutro.Text = "0"
        Me.Txt_Id_Material_Almox_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Material_Almox_Fase
        '
        Me.Lbl_Material_Almox_Fase.AutoSize = True
        Me.Lbl_Material_Almox_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Fase.Location = New System.Drawing.Point(7, 91)
        Me.Lbl_Material_Almox_Fase.Name = "Lbl_Material_Almox_Fase"
        Me.Lbl_Material_Almox_Fase.Size = New System.Drawing.Size(78, 15)
        Me.Lbl_Material_Almox_Fase.TabIndex = 18
        Me.Lbl_Material_Almox_Fase.Text = "Cód.Alx.Fase:"
        Me.Lbl_Material_Almox_Fase.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox_Fase
        '
        Me.Txt_Ds_Material_Almox_Fase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Fase.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Fase.Location = New System.Drawing.Point(233, 87)
        Me.Txt_Ds_Material_Almox_Fase.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Fase.Name = "Txt_Ds_Material_Almox_Fase"
        Me.Txt_Ds_Material_Almox_Fase.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Fase.Size = New System.Drawing.Size(718, 23)
        Me.Txt_Ds_Material_Almox_Fase.TabIndex = 20
        Me.Txt_Ds_Material_Almox_Fase.TabStop = False
        '
        'Txt_Id_Material_Almox_Fase
        '
        Me.Txt_Id_Material_Almox_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Fase.Location = New System.Drawing.Point(104, 87)
        Me.Txt_Id_Material_Almox_Fase.MaxLength = 20
        Me.Txt_Id_Material_Almox_Fase.Name = "Txt_Id_Material_Almox_Fase"
        Me.Txt_Id_Material_Almox_Fase.ReadOnly = True
        Me.Txt_Id_Material_Almox_Fase.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Fase.TabIndex = 19
        Me.Txt_Id_Material_Almox_Fase.TabStop = False
        Me.Txt_Id_Material_Almox_Fase.Text = "0"
        Me.Txt_Id_Material_Almox_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Comprimento
        '
        Me.Lbl_Vl_Comprimento.AutoSize = True
        Me.Lbl_Vl_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Comprimento.Location = New System.Drawing.Point(7, 185)
        Me.Lbl_Vl_Comprimento.Name = "Lbl_Vl_Comprimento"
        Me.Lbl_Vl_Comprimento.Size = New System.Drawing.Size(85, 15)
        Me.Lbl_Vl_Comprimento.TabIndex = 70
        Me.Lbl_Vl_Comprimento.Text = "Comprimento:"
        Me.Lbl_Vl_Comprimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Qt_Fios
        '
        Me.Lbl_Qt_Fios.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fios.AutoSize = True
        Me.Lbl_Qt_Fios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fios.Location = New System.Drawing.Point(776, 98)
        Me.Lbl_Qt_Fios.Name = "Lbl_Qt_Fios"
        Me.Lbl_Qt_Fios.Size = New System.Drawing.Size(31, 15)
        Me.Lbl_Qt_Fios.TabIndex = 40
        Me.Lbl_Qt_Fios.Text = "Fios:"
        Me.Lbl_Qt_Fios.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Qt_Fios
        '
        Me.Txt_Qt_Fios.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qt_Fios.Location = New System.Drawing.Point(807, 94)
        Me.Txt_Qt_Fios.MaxLength = 1
        Me.Txt_Qt_Fios.Name = "Txt_Qt_Fios"
        Me.Txt_Qt_Fios.ReadOnly = True
        Me.Txt_Qt_Fios.Size = New System.Drawing.Size(53, 23)
        Me.Txt_Qt_Fios.TabIndex = 41
        Me.Txt_Qt_Fios.TabStop = False
        Me.Txt_Qt_Fios.Text = "0"
        Me.Txt_Qt_Fios.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Qt_Fases
        '
        Me.Txt_Qt_Fases.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qt_Fases.Location = New System.Drawing.Point(898, 94)
        Me.Txt_Qt_Fases.MaxLength = 1
        Me.Txt_Qt_Fases.Name = "Txt_Qt_Fases"
        Me.Txt_Qt_Fases.ReadOnly = True
        Me.Txt_Qt_Fases.Size = New System.Drawing.Size(53, 23)
        Me.Txt_Qt_Fases.TabIndex = 43
        Me.Txt_Qt_Fases.TabStop = False
        Me.Txt_Qt_Fases.Text = "0"
        Me.Txt_Qt_Fases.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Comprimento
        '
        Me.Txt_Vl_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Comprimento.Location = New System.Drawing.Point(104, 181)
        Me.Txt_Vl_Comprimento.MaxLength = 17
        Me.Txt_Vl_Comprimento.Name = "Txt_Vl_Comprimento"
        Me.Txt_Vl_Comprimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Comprimento.TabIndex = 71
        Me.Txt_Vl_Comprimento.Text = "0,00"
        Me.Txt_Vl_Comprimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Qt_Fases
        '
        Me.Lbl_Qt_Fases.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fases.AutoSize = True
        Me.Lbl_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases.Location = New System.Drawing.Point(860, 98)
        Me.Lbl_Qt_Fases.Name = "Lbl_Qt_Fases"
        Me.Lbl_Qt_Fases.Size = New System.Drawing.Size(38, 15)
        Me.Lbl_Qt_Fases.TabIndex = 42
        Me.Lbl_Qt_Fases.Text = "Fases:"
        Me.Lbl_Qt_Fases.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Jumper_Segmento
        '
        Me.Txt_Id_Tipo_Jumper_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Tipo_Jumper_Segmento.MaxLength = 20
        Me.Txt_Id_Tipo_Jumper_Segmento.Name = "Txt_Id_Tipo_Jumper_Segmento"
        Me.Txt_Id_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Jumper_Segmento.TabIndex = 21
        Me.Txt_Id_Tipo_Jumper_Segmento.Text = "0"
        Me.Txt_Id_Tipo_Jumper_Segmento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Distribuidora
        '
        Me.Txt_Ds_Distribuidora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Distribuidora.Location = New System.Drawing.Point(302, 78)
        Me.Txt_Ds_Distribuidora.MaxLength = 255
        Me.Txt_Ds_Distribuidora.Name = "Txt_Ds_Distribuidora"
        Me.Txt_Ds_Distribuidora.ReadOnly = True
        Me.Txt_Ds_Distribuidora.Size = New System.Drawing.Size(657, 23)
        Me.Txt_Ds_Distribuidora.TabIndex = 12
        Me.Txt_Ds_Distribuidora.TabStop = False
        '
        'Lbl_Distribuidora
        '
        Me.Lbl_Distribuidora.AutoSize = True
        Me.Lbl_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Distribuidora.Location = New System.Drawing.Point(6, 82)
        Me.Lbl_Distribuidora.Name = "Lbl_Distribuidora"
        Me.Lbl_Distribuidora.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Distribuidora.TabIndex = 9
        Me.Lbl_Distribuidora.Text = "Distrib.:"
        Me.Lbl_Distribuidora.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Distribuidora
        '
        Me.Txt_Sg_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Distribuidora.Location = New System.Drawing.Point(140, 78)
        Me.Txt_Sg_Distribuidora.MaxLength = 30
        Me.Txt_Sg_Distribuidora.Name = "Txt_Sg_Distribuidora"
        Me.Txt_Sg_Distribuidora.ReadOnly = True
        Me.Txt_Sg_Distribuidora.Size = New System.Drawing.Size(163, 23)
        Me.Txt_Sg_Distribuidora.TabIndex = 11
        Me.Txt_Sg_Distribuidora.TabStop = False
        '
        'Txt_Id_Distribuidora
        '
        Me.Txt_Id_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Distribuidora.Location = New System.Drawing.Point(73, 78)
        Me.Txt_Id_Distribuidora.MaxLength = 20
        Me.Txt_Id_Distribuidora.Name = "Txt_Id_Distribuidora"
        Me.Txt_Id_Distribuidora.ReadOnly = True
        Me.Txt_Id_Distribuidora.Size = New System.Drawing.Size(68, 23)
        Me.Txt_Id_Distribuidora.TabIndex = 10
        Me.Txt_Id_Distribuidora.TabStop = False
        Me.Txt_Id_Distribuidora.Text = "0"
        Me.Txt_Id_Distribuidora.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Subestacao
        '
        Me.Txt_Id_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Subestacao.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Subestacao.MaxLength = 20
        Me.Txt_Id_Subestacao.Name = "Txt_Id_Subestacao"
        Me.Txt_Id_Subestacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Subestacao.TabIndex = 11
        Me.Txt_Id_Subestacao.Text = "0"
        Me.Txt_Id_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Subestacao
        '
        Me.Lbl_Subestacao.AutoSize = True
        Me.Lbl_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Subestacao.Location = New System.Drawing.Point(7, 39)
        Me.Lbl_Subestacao.Name = "Lbl_Subestacao"
        Me.Lbl_Subestacao.Size = New System.Drawing.Size(70, 15)
        Me.Lbl_Subestacao.TabIndex = 10
        Me.Lbl_Subestacao.Text = "Subestação:"
        Me.Lbl_Subestacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Subestacao
        '
        Me.Txt_Sg_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Subestacao.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Subestacao.MaxLength = 20
        Me.Txt_Sg_Subestacao.Name = "Txt_Sg_Subestacao"
        Me.Txt_Sg_Subestacao.ReadOnly = True
        Me.Txt_Sg_Subestacao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Subestacao.TabIndex = 18
        Me.Txt_Sg_Subestacao.TabStop = False
        Me.Txt_Sg_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub
End Class
