Partial Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.Lbl_Perdas_Trafo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Perdas_Trafo.AutoSize = True
        Me.Lbl_Perdas_Trafo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Perdas_Trafo.Location = New System.Drawing.Point(7, 185)
        Me.Lbl_Perdas_Trafo.Name = "Lbl_Perdas_Trafo"
        Me.Lbl_Perdas_Trafo.Size = New System.Drawing.Size(74, 15)
        Me.Lbl_Perdas_Trafo.TabIndex = 60
        Me.Lbl_Perdas_Trafo.Text = "Perdas Trafo:"
        Me.Lbl_Perdas_Trafo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Perdas_Trafo
        '
        Me.Txt_Ds_Perdas_Trafo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Perdas_Trafo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Perdas_Trafo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Perdas_Trafo.Location = New System.Drawing.Point(487, 181)
        Me.Txt_Ds_Perdas_Trafo.MaxLength = 255
        Me.Txt_Ds_Perdas_Trafo.Name = "Txt_Ds_Perdas_Trafo"
        Me.Txt_Ds_Perdas_Trafo.ReadOnly = True
        Me.Txt_Ds_Perdas_Trafo.Size = New System.Drawing.Size(454, 23)
        Me.Txt_Ds_Perdas_Trafo.TabIndex = 69
        Me.Txt_Ds_Perdas_Trafo.TabStop = False
        '
        'Txt_Id_Perdas_Trafo
        '
        Me.Txt_Id_Perdas_Trafo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Perdas_Trafo.Location = New System.Drawing.Point(104, 181)
        Me.Txt_Id_Perdas_Trafo.MaxLength = 20
        Me.Txt_Id_Perdas_Trafo.Name = "Txt_Id_Perdas_Trafo"
        Me.Txt_Id_Perdas_Trafo.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Perdas_Trafo.TabIndex = 61
        Me.Txt_Id_Perdas_Trafo.Text = "0"
        Me.Txt_Id_Perdas_Trafo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Instalacao_Eq_Transformador
        '
        Me.Txt_Sg_Tipo_Instalacao_Eq_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Instalacao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Instalacao_Eq_Transformador.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Sg_Tipo_Instalacao_Eq_Transformador.MaxLength = 2
        Me.Txt_Sg_Tipo_Instalacao_Eq_Transformador.Name = "Txt_Sg_Tipo_Instalacao_Eq_Transformador"
        Me.Txt_Sg_Tipo_Instalacao_Eq_Transformador.ReadOnly = True
        Me.Txt_Sg_Tipo_Instalacao_Eq_Transformador.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Tipo_Instalacao_Eq_Transformador.TabIndex = 38
        Me.Txt_Sg_Tipo_Instalacao_Eq_Transformador.TabStop = False
        Me.Txt_Sg_Tipo_Instalacao_Eq_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Instalacao_Eq_Transformador
        '
        Me.Lbl_Tipo_Instalacao_Eq_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Instalacao_Eq_Transformador.AutoSize = True
        Me.Lbl_Tipo_Instalacao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Instalacao_Eq_Transformador.Location = New System.Drawing.Point(7, 97)
        Me.Lbl_Tipo_Instalacao_Eq_Transformador.Name = "Lbl_Tipo_Instalacao_Eq_Transformador"
        Me.Lbl_Tipo_Instalacao_Eq_Transformador.Size = New System.Drawing.Size(74, 15)
        Me.Lbl_Tipo_Instalacao_Eq_Transformador.TabIndex = 30
        Me.Lbl_Tipo_Instalacao_Eq_Transformador.Text = "Tipo Inst.Eq.:"
        Me.Lbl_Tipo_Instalacao_Eq_Transformador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Instalacao_Eq_Transformador
        '
        Me.Txt_Ds_Tipo_Instalacao_Eq_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Instalacao_Eq_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Instalacao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Instalacao_Eq_Transformador.Location = New System.Drawing.Point(419, 94)
        Me.Txt_Ds_Tipo_Instalacao_Eq_Transformador.MaxLength = 255
        Me.Txt_Ds_Tipo_Instalacao_Eq_Transformador.Name = "Txt_Ds_Tipo_Instalacao_Eq_Transformador"
        Me.Txt_Ds_Tipo_Instalacao_Eq_Transformador.ReadOnly = True
        Me.Txt_Ds_Tipo_Instalacao_Eq_Transformador.Size = New System.Drawing.Size(522, 23)
        Me.Txt_Ds_Tipo_Instalacao_Eq_Transformador.TabIndex = 39
        Me.Txt_Ds_Tipo_Instalacao_Eq_Transformador.TabStop = False
        '
        'Txt_Id_Tipo_Instalacao_Eq_Transformador
        '
        Me.Txt_Id_Tipo_Instalacao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Instalacao_Eq_Transformador.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Tipo_Instalacao_Eq_Transformador.MaxLength = 20
        Me.Txt_Id_Tipo_Instalacao_Eq_Transformador.Name = "Txt_Id_Tipo_Instalacao_Eq_Transformador"
        Me.Txt_Id_Tipo_Instalacao_Eq_Transformador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Instalacao_Eq_Transformador.TabIndex = 31
        Me.Txt_Id_Tipo_Instalacao_Eq_Transformador.Text = "0"
        Me.Txt_Id_Tipo_Instalacao_Eq_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Dtp_Dt_Manutencao
        '
        Me.Dtp_Dt_Manutencao.Enabled = False
        Me.Dtp_Dt_Manutencao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Manutencao.Location = New System.Drawing.Point(846, 297)
        Me.Dtp_Dt_Manutencao.Name = "Dtp_Dt_Manutencao"
        Me.Dtp_Dt_Manutencao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Manutencao.TabIndex = 101
        Me.Dtp_Dt_Manutencao.TabStop = False
        '
        'Lbl_Dt_Manutencao
        '
        Me.Lbl_Dt_Manutencao.AutoSize = True
        Me.Lbl_Dt_Manutencao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Manutencao.Location = New System.Drawing.Point(767, 301)
        Me.Lbl_Dt_Manutencao.Name = "Lbl_Dt_Manutencao"
        Me.Lbl_Dt_Manutencao.Size = New System.Drawing.Size(77, 15)
        Me.Lbl_Dt_Manutencao.TabIndex = 100
        Me.Lbl_Dt_Manutencao.Text = "Manutenção:"
        Me.Lbl_Dt_Manutencao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Qt_Fases
        '
        Me.Txt_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qt_Fases.Location = New System.Drawing.Point(104, 297)
        Me.Txt_Qt_Fases.MaxLength = 1
        Me.Txt_Qt_Fases.Name = "Txt_Qt_Fases"
        Me.Txt_Qt_Fases.ReadOnly = True
        Me.Txt_Qt_Fases.Size = New System.Drawing.Size(76, 23)
        Me.Txt_Qt_Fases.TabIndex = 77
        Me.Txt_Qt_Fases.TabStop = False
        Me.Txt_Qt_Fases.Text = "0"
        Me.Txt_Qt_Fases.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Qt_Fases
        '
        Me.Lbl_Qt_Fases.AutoSize = True
        Me.Lbl_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases.Location = New System.Drawing.Point(7, 301)
        Me.Lbl_Qt_Fases.Name = "Lbl_Qt_Fases"
        Me.Lbl_Qt_Fases.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Qt_Fases.TabIndex = 76
        Me.Lbl_Qt_Fases.Text = "Qtd.Fases:"
        Me.Lbl_Qt_Fases.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Reatancia_Sec_Ter
        '
        Me.Lbl_Reatancia_Sec_Ter.AutoSize = True
        Me.Lbl_Reatancia_Sec_Ter.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Reatancia_Sec_Ter.Location = New System.Drawing.Point(243, 301)
        Me.Lbl_Reatancia_Sec_Ter.Name = "Lbl_Reatancia_Sec_Ter"
        Me.Lbl_Reatancia_Sec_Ter.Size = New System.Drawing.Size(150, 15)
        Me.Lbl_Reatancia_Sec_Ter.TabIndex = 84
        Me.Lbl_Reatancia_Sec_Ter.Text = "% Reatância Sec.->Ter.(xlt):"
        Me.Lbl_Reatancia_Sec_Ter.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Movimentacao
        '
        Me.Lbl_Dt_Movimentacao.AutoSize = True
        Me.Lbl_Dt_Movimentacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Movimentacao.Location = New System.Drawing.Point(560, 301)
        Me.Lbl_Dt_Movimentacao.Name = "Lbl_Dt_Movimentacao"
        Me.Lbl_Dt_Movimentacao.Size = New System.Drawing.Size(90, 15)
        Me.Lbl_Dt_Movimentacao.TabIndex = 92
        Me.Lbl_Dt_Movimentacao.Text = "Movimentação:"
        Me.Lbl_Dt_Movimentacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Reatancia_Pri_Ter
        '
        Me.Lbl_Reatancia_Pri_Ter.AutoSize = True
        Me.Lbl_Reatancia_Pri_Ter.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Reatancia_Pri_Ter.Location = New System.Drawing.Point(243, 272)
        Me.Lbl_Reatancia_Pri_Ter.Name = "Lbl_Reatancia_Pri_Ter"
        Me.Lbl_Reatancia_Pri_Ter.Size = New System.Drawing.Size(150, 15)
        Me.Lbl_Reatancia_Pri_Ter.TabIndex = 82
        Me.Lbl_Reatancia_Pri_Ter.Text = "% Reatância Pri.->Ter.(xht):"
        Me.Lbl_Reatancia_Pri_Ter.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Inspencao
        '
        Me.Lbl_Dt_Inspencao.AutoSize = True
        Me.Lbl_Dt_Inspencao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Inspencao.Location = New System.Drawing.Point(766, 272)
        Me.Lbl_Dt_Inspencao.Name = "Lbl_Dt_Inspencao"
        Me.Lbl_Dt_Inspencao.Size = New System.Drawing.Size(64, 15)
        Me.Lbl_Dt_Inspencao.TabIndex = 98
        Me.Lbl_Dt_Inspencao.Text = "Inspenção:"
        Me.Lbl_Dt_Inspencao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Fabricacao
        '
        Me.Lbl_Dt_Fabricacao.AutoSize = True
        Me.Lbl_Dt_Fabricacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Fabricacao.Location = New System.Drawing.Point(766, 243)
        Me.Lbl_Dt_Fabricacao.Name = "Lbl_Dt_Fabricacao"
        Me.Lbl_Dt_Fabricacao.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_Dt_Fabricacao.TabIndex = 96
        Me.Lbl_Dt_Fabricacao.Text = "Fabricação:"
        Me.Lbl_Dt_Fabricacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Compra
        '
        Me.Lbl_Dt_Compra.AutoSize = True
        Me.Lbl_Dt_Compra.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Compra.Location = New System.Drawing.Point(766, 214)
        Me.Lbl_Dt_Compra.Name = "Lbl_Dt_Compra"
        Me.Lbl_Dt_Compra.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Dt_Compra.TabIndex = 94
        Me.Lbl_Dt_Compra.Text = "Compra:"
        Me.Lbl_Dt_Compra.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Movimentacao
        '
        Me.Dtp_Dt_Movimentacao.Enabled = False
        Me.Dtp_Dt_Movimentacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Movimentacao.Location = New System.Drawing.Point(656, 297)
        Me.Dtp_Dt_Movimentacao.Name = "Dtp_Dt_Movimentacao"
        Me.Dtp_Dt_Movimentacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Movimentacao.TabIndex = 93
        Me.Dtp_Dt_Movimentacao.TabStop = False
        '
        'Dtp_Dt_Fabricacao
        '
        Me.Dtp_Dt_Fabricacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Fabricacao.Location = New System.Drawing.Point(846, 239)
        Me.Dtp_Dt_Fabricacao.Name = "Dtp_Dt_Fabricacao"
        Me.Dtp_Dt_Fabricacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Fabricacao.TabIndex = 97
        '
        'Lbl_Reatancia_Pri_Sec
        '
        Me.Lbl_Reatancia_Pri_Sec.AutoSize = True
        Me.Lbl_Reatancia_Pri_Sec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Reatancia_Pri_Sec.Location = New System.Drawing.Point(238, 243)
        Me.Lbl_Reatancia_Pri_Sec.Name = "Lbl_Reatancia_Pri_Sec"
        Me.Lbl_Reatancia_Pri_Sec.Size = New System.Drawing.Size(155, 15)
        Me.Lbl_Reatancia_Pri_Sec.TabIndex = 80
        Me.Lbl_Reatancia_Pri_Sec.Text = "% Reatância Pri .->Sec.(xhl):"
        Me.Lbl_Reatancia_Pri_Sec.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Instalacao
        '
        Me.Lbl_Dt_Instalacao.AutoSize = True
        Me.Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao.Location = New System.Drawing.Point(560, 243)
        Me.Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
        Me.Lbl_Dt_Instalacao.Size = New System.Drawing.Size(63, 15)
        Me.Lbl_Dt_Instalacao.TabIndex = 88
        Me.Lbl_Dt_Instalacao.Text = "Instalação:"
        Me.Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Resistencia
        '
        Me.Lbl_Vl_Resistencia.AutoSize = True
        Me.Lbl_Vl_Resistencia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Resistencia.Location = New System.Drawing.Point(7, 243)
        Me.Lbl_Vl_Resistencia.Name = "Lbl_Vl_Resistencia"
        Me.Lbl_Vl_Resistencia.Size = New System.Drawing.Size(99, 15)
        Me.Lbl_Vl_Resistencia.TabIndex = 72
        Me.Lbl_Vl_Resistencia.Text = "% Resistência (r) :"
        Me.Lbl_Vl_Resistencia.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Inspencao
        '
        Me.Dtp_Dt_Inspencao.Enabled = False
        Me.Dtp_Dt_Inspencao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Inspencao.Location = New System.Drawing.Point(846, 268)
        Me.Dtp_Dt_Inspencao.Name = "Dtp_Dt_Inspencao"
        Me.Dtp_Dt_Inspencao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Inspencao.TabIndex = 99
        '
        'Lbl_Vl_Impedacia
        '
        Me.Lbl_Vl_Impedacia.AutoSize = True
        Me.Lbl_Vl_Impedacia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Impedacia.Location = New System.Drawing.Point(7, 272)
        Me.Lbl_Vl_Impedacia.Name = "Lbl_Vl_Impedacia"
        Me.Lbl_Vl_Impedacia.Size = New System.Drawing.Size(85, 15)
        Me.Lbl_Vl_Impedacia.TabIndex = 74
        Me.Lbl_Vl_Impedacia.Text = "% Impedância:"
        Me.Lbl_Vl_Impedacia.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Compra
        '
        Me.Dtp_Dt_Compra.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Compra.Location = New System.Drawing.Point(846, 210)
        Me.Dtp_Dt_Compra.Name = "Dtp_Dt_Compra"
        Me.Dtp_Dt_Compra.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Compra.TabIndex = 95
        '
        'Dtp_Dt_Instalacao
        '
        Me.Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Instalacao.Location = New System.Drawing.Point(656, 239)
        Me.Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
        Me.Dtp_Dt_Instalacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Instalacao.TabIndex = 89
        '
        'Txt_Sg_Posicao_Eq_Transformador
        '
        Me.Txt_Sg_Posicao_Eq_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Posicao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Posicao_Eq_Transformador.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Posicao_Eq_Transformador.MaxLength = 2
        Me.Txt_Sg_Posicao_Eq_Transformador.Name = "Txt_Sg_Posicao_Eq_Transformador"
        Me.Txt_Sg_Posicao_Eq_Transformador.ReadOnly = True
        Me.Txt_Sg_Posicao_Eq_Transformador.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Posicao_Eq_Transformador.TabIndex = 28
        Me.Txt_Sg_Posicao_Eq_Transformador.TabStop = False
        Me.Txt_Sg_Posicao_Eq_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Posicao_Eq_Transformador
        '
        Me.Lbl_Posicao_Eq_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Posicao_Eq_Transformador.AutoSize = True
        Me.Lbl_Posicao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao_Eq_Transformador.Location = New System.Drawing.Point(7, 69)
        Me.Lbl_Posicao_Eq_Transformador.Name = "Lbl_Posicao_Eq_Transformador"
        Me.Lbl_Posicao_Eq_Transformador.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao_Eq_Transformador.TabIndex = 20
        Me.Lbl_Posicao_Eq_Transformador.Text = "Posição:"
        Me.Lbl_Posicao_Eq_Transformador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Potencia_Aparente
        '
        Me.Txt_Ds_Tipo_Potencia_Aparente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Potencia_Aparente.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Potencia_Aparente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(487, 7)
        Me.Txt_Ds_Tipo_Potencia_Aparente.MaxLength = 255
        Me.Txt_Ds_Tipo_Potencia_Aparente.Name = "Txt_Ds_Tipo_Potencia_Aparente"
        Me.Txt_Ds_Tipo_Potencia_Aparente.ReadOnly = True
        Me.Txt_Ds_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(454, 23)
        Me.Txt_Ds_Tipo_Potencia_Aparente.TabIndex = 9
        Me.Txt_Ds_Tipo_Potencia_Aparente.TabStop = False
        '
        'Txt_Id_Tipo_Potencia_Aparente
        '
        Me.Txt_Id_Tipo_Potencia_Aparente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Tipo_Potencia_Aparente.MaxLength = 20
        Me.Txt_Id_Tipo_Potencia_Aparente.Name = "Txt_Id_Tipo_Potencia_Aparente"
        Me.Txt_Id_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Potencia_Aparente.TabIndex = 1
        Me.Txt_Id_Tipo_Potencia_Aparente.Text = "0"
        Me.Txt_Id_Tipo_Potencia_Aparente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Posicao_Eq_Transformador
        '
        Me.Txt_Ds_Posicao_Eq_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Posicao_Eq_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Posicao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Posicao_Eq_Transformador.Location = New System.Drawing.Point(419, 65)
        Me.Txt_Ds_Posicao_Eq_Transformador.MaxLength = 255
        Me.Txt_Ds_Posicao_Eq_Transformador.Name = "Txt_Ds_Posicao_Eq_Transformador"
        Me.Txt_Ds_Posicao_Eq_Transformador.ReadOnly = True
        Me.Txt_Ds_Posicao_Eq_Transformador.Size = New System.Drawing.Size(522, 23)
        Me.Txt_Ds_Posicao_Eq_Transformador.TabIndex = 29
        Me.Txt_Ds_Posicao_Eq_Transformador.TabStop = False
        '
        'Txt_Id_Situacao_Eq_Transformador
        '
        Me.Txt_Id_Situacao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Eq_Transformador.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Situacao_Eq_Transformador.MaxLength = 20
        Me.Txt_Id_Situacao_Eq_Transformador.Name = "Txt_Id_Situacao_Eq_Transformador"
        Me.Txt_Id_Situacao_Eq_Transformador.ReadOnly = True
        Me.Txt_Id_Situacao_Eq_Transformador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Eq_Transformador.TabIndex = 11
        Me.Txt_Id_Situacao_Eq_Transformador.Text = "0"
        Me.Txt_Id_Situacao_Eq_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Potencia_Aparente
        '
        Me.Lbl_Tipo_Potencia_Aparente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Potencia_Aparente.AutoSize = True
        Me.Lbl_Tipo_Potencia_Aparente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(7, 10)
        Me.Lbl_Tipo_Potencia_Aparente.Name = "Lbl_Tipo_Potencia_Aparente"
        Me.Lbl_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(77, 15)
        Me.Lbl_Tipo_Potencia_Aparente.TabIndex = 0
        Me.Lbl_Tipo_Potencia_Aparente.Text = "Pot.Nominal:"
        Me.Lbl_Tipo_Potencia_Aparente.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Situacao_Eq_Transformador
        '
        Me.Txt_Sg_Situacao_Eq_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Eq_Transformador.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Situacao_Eq_Transformador.MaxLength = 2
        Me.Txt_Sg_Situacao_Eq_Transformador.Name = "Txt_Sg_Situacao_Eq_Transformador"
        Me.Txt_Sg_Situacao_Eq_Transformador.ReadOnly = True
        Me.Txt_Sg_Situacao_Eq_Transformador.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Situacao_Eq_Transformador.TabIndex = 18
        Me.Txt_Sg_Situacao_Eq_Transformador.TabStop = False
        Me.Txt_Sg_Situacao_Eq_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Vl_Tipo_Potencia_Aparente
        '
        Me.Txt_Vl_Tipo_Potencia_Aparente.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Potencia_Aparente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Potencia_Aparente.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Vl_Tipo_Potencia_Aparente.MaxLength = 18
        Me.Txt_Vl_Tipo_Potencia_Aparente.Name = "Txt_Vl_Tipo_Potencia_Aparente"
        Me.Txt_Vl_Tipo_Potencia_Aparente.ReadOnly = True
        Me.Txt_Vl_Tipo_Potencia_Aparente.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Potencia_Aparente.TabIndex = 8
        Me.Txt_Vl_Tipo_Potencia_Aparente.TabStop = False
        Me.Txt_Vl_Tipo_Potencia_Aparente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Posicao_Eq_Transformador
        '
        Me.Txt_Id_Posicao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Posicao_Eq_Transformador.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Posicao_Eq_Transformador.MaxLength = 20
        Me.Txt_Id_Posicao_Eq_Transformador.Name = "Txt_Id_Posicao_Eq_Transformador"
        Me.Txt_Id_Posicao_Eq_Transformador.ReadOnly = True
        Me.Txt_Id_Posicao_Eq_Transformador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Posicao_Eq_Transformador.TabIndex = 21
        Me.Txt_Id_Posicao_Eq_Transformador.Text = "0"
        Me.Txt_Id_Posicao_Eq_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Situacao_Eq_Transformador
        '
        Me.Lbl_Situacao_Eq_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Situacao_Eq_Transformador.AutoSize = True
        Me.Lbl_Situacao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Eq_Transformador.Location = New System.Drawing.Point(7, 39)
        Me.Lbl_Situacao_Eq_Transformador.Name = "Lbl_Situacao_Eq_Transformador"
        Me.Lbl_Situacao_Eq_Transformador.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Eq_Transformador.TabIndex = 10
        Me.Lbl_Situacao_Eq_Transformador.Text = "Situação:"
        Me.Lbl_Situacao_Eq_Transformador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Situacao_Eq_Transformador
        '
        Me.Txt_Ds_Situacao_Eq_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Eq_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Eq_Transformador.Location = New System.Drawing.Point(419, 36)
        Me.Txt_Ds_Situacao_Eq_Transformador.MaxLength = 255
        Me.Txt_Ds_Situacao_Eq_Transformador.Name = "Txt_Ds_Situacao_Eq_Transformador"
        Me.Txt_Ds_Situacao_Eq_Transformador.ReadOnly = True
        Me.Txt_Ds_Situacao_Eq_Transformador.Size = New System.Drawing.Size(522, 23)
        Me.Txt_Ds_Situacao_Eq_Transformador.TabIndex = 19
        Me.Txt_Ds_Situacao_Eq_Transformador.TabStop = False
        '
        'Tcl_Dados_Tpg_Localizacao
        '
        Me.Tcl_Dados_Tpg_Localizacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Fabricante)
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
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Fabricante)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Alimentador)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Localizacao.Name = "Tcl_Dados_Tpg_Localizacao"
        Me.Tcl_Dados_Tpg_Localizacao.Size = New System.Drawing.Size(948, 327)
        Me.Tcl_Dados_Tpg_Localizacao.TabIndex = 3
        Me.Tcl_Dados_Tpg_Localizacao.Text = "Localização"
        '
        'Lbl_Regiao
        '
        Me.Lbl_Regiao.AutoSize = True
        Me.Lbl_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao.Location = New System.Drawing.Point(7, 155)
        Me.Lbl_Regiao.Name = "Lbl_Regiao"
        Me.Lbl_Regiao.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao.TabIndex = 50
        Me.Lbl_Regiao.Text = "Região:"
        Me.Lbl_Regiao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Regiao
        '
        Me.Txt_Id_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Regiao.MaxLength = 20
        Me.Txt_Id_Regiao.Name = "Txt_Id_Regiao"
        Me.Txt_Id_Regiao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao.TabIndex = 51
        Me.Txt_Id_Regiao.Text = "0"
        Me.Txt_Id_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Regiao
        '
        Me.Txt_Sg_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao.Enabled = False
        Me.Txt_Sg_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Sg_Regiao.MaxLength = 2
        Me.Txt_Sg_Regiao.Name = "Txt_Sg_Regiao"
        Me.Txt_Sg_Regiao.ReadOnly = True
        Me.Txt_Sg_Regiao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Regiao.TabIndex = 58
        Me.Txt_Sg_Regiao.TabStop = False
        Me.Txt_Sg_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Regiao
        '
        Me.Txt_Ds_Regiao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao.Enabled = False
        Me.Txt_Ds_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao.Location = New System.Drawing.Point(419, 152)
        Me.Txt_Ds_Regiao.MaxLength = 255
        Me.Txt_Ds_Regiao.Name = "Txt_Ds_Regiao"
        Me.Txt_Ds_Regiao.ReadOnly = True
        Me.Txt_Ds_Regiao.Size = New System.Drawing.Size(522, 23)
        Me.Txt_Ds_Regiao.TabIndex = 59
        Me.Txt_Ds_Regiao.TabStop = False
        '
        'Txt_Id_Tipo_Instalacao
        '
        Me.Txt_Id_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Instalacao.Location = New System.Drawing.Point(104, 210)
        Me.Txt_Id_Tipo_Instalacao.MaxLength = 20
        Me.Txt_Id_Tipo_Instalacao.Name = "Txt_Id_Tipo_Instalacao"
        Me.Txt_Id_Tipo_Instalacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Instalacao.TabIndex = 75
        Me.Txt_Id_Tipo_Instalacao.Text = "0"
        Me.Txt_Id_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Instalacao
        '
        Me.Txt_Ds_Tipo_Instalacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Instalacao.Enabled = False
        Me.Txt_Ds_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Instalacao.Location = New System.Drawing.Point(487, 210)
        Me.Txt_Ds_Tipo_Instalacao.MaxLength = 255
        Me.Txt_Ds_Tipo_Instalacao.Name = "Txt_Ds_Tipo_Instalacao"
        Me.Txt_Ds_Tipo_Instalacao.ReadOnly = True
        Me.Txt_Ds_Tipo_Instalacao.Size = New System.Drawing.Size(454, 23)
        Me.Txt_Ds_Tipo_Instalacao.TabIndex = 83
        Me.Txt_Ds_Tipo_Instalacao.TabStop = False
        '
        'Lbl_Tipo_Instalacao
        '
        Me.Lbl_Tipo_Instalacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Instalacao.AutoSize = True
        Me.Lbl_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Instalacao.Location = New System.Drawing.Point(7, 213)
        Me.Lbl_Tipo_Instalacao.Name = "Lbl_Tipo_Instalacao"
        Me.Lbl_Tipo_Instalacao.Size = New System.Drawing.Size(89, 15)
        Me.Lbl_Tipo_Instalacao.TabIndex = 74
        Me.Lbl_Tipo_Instalacao.Text = "Tipo Instalação:"
        Me.Lbl_Tipo_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Tipo_Instalacao
        '
        Me.Txt_Sg_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Instalacao.Enabled = False
        Me.Txt_Sg_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Instalacao.Location = New System.Drawing.Point(380, 210)
        Me.Txt_Sg_Tipo_Instalacao.MaxLength = 15
        Me.Txt_Sg_Tipo_Instalacao.Name = "Txt_Sg_Tipo_Instalacao"
        Me.Txt_Sg_Tipo_Instalacao.ReadOnly = True
        Me.Txt_Sg_Tipo_Instalacao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Instalacao.TabIndex = 82
        Me.Txt_Sg_Tipo_Instalacao.TabStop = False
        Me.Txt_Sg_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Conjunto_Eletrico
        '
        Me.Txt_Ds_Conjunto_Eletrico.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Conjunto_Eletrico.Enabled = False
        Me.Txt_Ds_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Conjunto_Eletrico.Location = New System.Drawing.Point(487, 36)
        Me.Txt_Ds_Conjunto_Eletrico.MaxLength = 255
        Me.Txt_Ds_Conjunto_Eletrico.Name = "Txt_Ds_Conjunto_Eletrico"
        Me.Txt_Ds_Conjunto_Eletrico.ReadOnly = True
        Me.Txt_Ds_Conjunto_Eletrico.Size = New System.Drawing.Size(454, 23)
        Me.Txt_Ds_Conjunto_Eletrico.TabIndex = 19
        Me.Txt_Ds_Conjunto_Eletrico.TabStop = False
        '
        'Txt_Sg_Conjunto_Eletrico
        '
        Me.Txt_Sg_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Conjunto_Eletrico.Enabled = False
        Me.Txt_Sg_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Conjunto_Eletrico.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Sg_Conjunto_Eletrico.Name = "Txt_Sg_Conjunto_Eletrico"
        Me.Txt_Sg_Conjunto_Eletrico.ReadOnly = True
        Me.Txt_Sg_Conjunto_Eletrico.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Conjunto_Eletrico.TabIndex = 18
        Me.Txt_Sg_Conjunto_Eletrico.TabStop = False
        Me.Txt_Sg_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sg_Fabricante
        '
        Me.Txt_Sg_Fabricante.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Fabricante.Enabled = False
        Me.Txt_Sg_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Fabricante.Location = New System.Drawing.Point(380, 181)
        Me.Txt_Sg_Fabricante.MaxLength = 4
        Me.Txt_Sg_Fabricante.Name = "Txt_Sg_Fabricante"
        Me.Txt_Sg_Fabricante.ReadOnly = True
        Me.Txt_Sg_Fabricante.Size = New System.Drawing.Size(65, 23)
        Me.Txt_Sg_Fabricante.TabIndex = 68
        Me.Txt_Sg_Fabricante.TabStop = False
        Me.Txt_Sg_Fabricante.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sg_Alimentador
        '
        Me.Txt_Sg_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Alimentador.Enabled = False
        Me.Txt_Sg_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Alimentador.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Sg_Alimentador.MaxLength = 20
        Me.Txt_Sg_Alimentador.Name = "Txt_Sg_Alimentador"
        Me.Txt_Sg_Alimentador.ReadOnly = True
        Me.Txt_Sg_Alimentador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Alimentador.TabIndex = 38
        Me.Txt_Sg_Alimentador.TabStop = False
        Me.Txt_Sg_Alimentador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Fabricante
        '
        Me.Txt_Ds_Fabricante.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Fabricante.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Fabricante.Enabled = False
        Me.Txt_Ds_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Fabricante.Location = New System.Drawing.Point(451, 181)
        Me.Txt_Ds_Fabricante.MaxLength = 255
        Me.Txt_Ds_Fabricante.Name = "Txt_Ds_Fabricante"
        Me.Txt_Ds_Fabricante.ReadOnly = True
        Me.Txt_Ds_Fabricante.Size = New System.Drawing.Size(490, 23)
        Me.Txt_Ds_Fabricante.TabIndex = 69
        Me.Txt_Ds_Fabricante.TabStop = False
        '
        'Txt_Id_Conjunto_Eletrico
        '
        Me.Txt_Id_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Conjunto_Eletrico.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Id_Conjunto_Eletrico.Name = "Txt_Id_Conjunto_Eletrico"
        Me.Txt_Id_Conjunto_Eletrico.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Conjunto_Eletrico.TabIndex = 11
        Me.Txt_Id_Conjunto_Eletrico.Text = "0"
        Me.Txt_Id_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Alimentador
        '
        Me.Lbl_Alimentador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Alimentador.AutoSize = True
        Me.Lbl_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Alimentador.Location = New System.Drawing.Point(7, 97)
        Me.Lbl_Alimentador.Name = "Lbl_Alimentador"
        Me.Lbl_Alimentador.Size = New System.Drawing.Size(76, 15)
        Me.Lbl_Alimentador.TabIndex = 30
        Me.Lbl_Alimentador.Text = "Alimentador:"
        Me.Lbl_Alimentador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Fabricante
        '
        Me.Txt_Id_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Fabricante.Location = New System.Drawing.Point(104, 181)
        Me.Txt_Id_Fabricante.MaxLength = 20
        Me.Txt_Id_Fabricante.Name = "Txt_Id_Fabricante"
        Me.Txt_Id_Fabricante.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Fabricante.TabIndex = 61
        Me.Txt_Id_Fabricante.Text = "0"
        Me.Txt_Id_Fabricante.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Alimentador
        '
        Me.Txt_Ds_Alimentador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Alimentador.Enabled = False
        Me.Txt_Ds_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Alimentador.Location = New System.Drawing.Point(487, 94)
        Me.Txt_Ds_Alimentador.MaxLength = 255
        Me.Txt_Ds_Alimentador.Name = "Txt_Ds_Alimentador"
        Me.Txt_Ds_Alimentador.ReadOnly = True
        Me.Txt_Ds_Alimentador.Size = New System.Drawing.Size(454, 23)
        Me.Txt_Ds_Alimentador.TabIndex = 39
        Me.Txt_Ds_Alimentador.TabStop = False
        '
        'Lbl_Fabricante
        '
        Me.Lbl_Fabricante.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Fabricante.AutoSize = True
        Me.Lbl_Fabricante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Fabricante.Location = New System.Drawing.Point(7, 184)
        Me.Lbl_Fabricante.Name = "Lbl_Fabricante"
        Me.Lbl_Fabricante.Size = New System.Drawing.Size(65, 15)
        Me.Lbl_Fabricante.TabIndex = 60
        Me.Lbl_Fabricante.Text = "Fabricante:"
        Me.Lbl_Fabricante.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Conjunto_Eletrico
        '
        Me.Lbl_Conjunto_Eletrico.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Conjunto_Eletrico.AutoSize = True
        Me.Lbl_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Conjunto_Eletrico.Location = New System.Drawing.Point(7, 40)
        Me.Lbl_Conjunto_Eletrico.Name = "Lbl_Conjunto_Eletrico"
        Me.Lbl_Conjunto_Eletrico.Size = New System.Drawing.Size(60, 15)
        Me.Lbl_Conjunto_Eletrico.TabIndex = 10
        Me.Lbl_Conjunto_Eletrico.Text = "Conjunto:"
        Me.Lbl_Conjunto_Eletrico.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Alimentador
        '
        Me.Txt_Id_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Alimentador.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Alimentador.MaxLength = 20
        Me.Txt_Id_Alimentador.Name = "Txt_Id_Alimentador"
        Me.Txt_Id_Alimentador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Alimentador.TabIndex = 31
        Me.Txt_Id_Alimentador.Text = "0"
        Me.Txt_Id_Alimentador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Proprietario
        '
        Me.Txt_Sg_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Proprietario.Enabled = False
        Me.Txt_Sg_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Proprietario.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Sg_Proprietario.MaxLength = 2
        Me.Txt_Sg_Proprietario.Name = "Txt_Sg_Proprietario"
        Me.Txt_Sg_Proprietario.ReadOnly = True
        Me.Txt_Sg_Proprietario.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Proprietario.TabIndex = 48
        Me.Txt_Sg_Proprietario.TabStop = False
        Me.Txt_Sg_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Proprietario
        '
        Me.Txt_Ds_Proprietario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario.Enabled = False
        Me.Txt_Ds_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario.Location = New System.Drawing.Point(419, 123)
        Me.Txt_Ds_Proprietario.MaxLength = 255
        Me.Txt_Ds_Proprietario.Name = "Txt_Ds_Proprietario"
        Me.Txt_Ds_Proprietario.ReadOnly = True
        Me.Txt_Ds_Proprietario.Size = New System.Drawing.Size(522, 23)
    End Sub

End Class
