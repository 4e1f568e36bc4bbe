Partial Public Class Frm_Movimento_Eq_Seccionador_Dmv
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'Txt_Id_Tipo_Pnt_Movimento
        '
        Me.Txt_Id_Tipo_Pnt_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Os_Comercial
        '
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Status_Sub_Os_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Status_Os_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Lbl_Sequencia_Os)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Class_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Sequencia_Os)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Id_Sub_Os_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Id_Os_Comercial)
        Me.Gbx_Os_Comercial.Location = New System.Drawing.Point(6, 133)
        Me.Gbx_Os_Comercial.MinimumSize = New System.Drawing.Size(912, 44)
        Me.Gbx_Os_Comercial.Name = "Gbx_Os_Comercial"
        Me.Gbx_Os_Comercial.Size = New System.Drawing.Size(912, 44)
        Me.Gbx_Os_Comercial.TabIndex = 2
        Me.Gbx_Os_Comercial.TabStop = False
        Me.Gbx_Os_Comercial.Text = "O.S. - Comercial"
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
        Me.Txt_Class_Comercial.Size = New System.Drawing.Size(374, 23)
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
        'Txt_Id_Os_Comercial
        '
        Me.Txt_Id_Os_Comercial.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Os_Comercial.Location = New System.Drawing.Point(205, 16)
        Me.Txt_Id_Os_Comercial.MaxLength = 20
        Me.Txt_Id_Os_Comercial.Name = "Txt_Id_Os_Comercial"
        Me.Txt_Id_Os_Comercial.ReadOnly = True
        Me.Txt_Id_Os_Comercial.Size = New System.Drawing.Size(95, 23)
        Me.Txt_Id_Os_Comercial.TabIndex = 2
        Me.Txt_Id_Os_Comercial.TabStop = False
        Me.Txt_Id_Os_Comercial.Text = "0"
        Me.Txt_Id_Os_Comercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Pat
        '
        Me.Gbx_Pat.Controls.Add(Me.Txt_Dt_Termino)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Dt_Inicio)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Id_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Cadastro_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Localiza_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Id_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Ds_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Dt_Termino)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Dt_Inicio)
        Me.Gbx_Pat.Location = New System.Drawing.Point(6, 177)
        Me.Gbx_Pat.MinimumSize = New System.Drawing.Size(912, 44)
        Me.Gbx_Pat.Name = "Gbx_Pat"
        Me.Gbx_Pat.Size = New System.Drawing.Size(912, 44)
        Me.Gbx_Pat.TabIndex = 3
        Me.Gbx_Pat.TabStop = False
        Me.Gbx_Pat.Text = "Patrimônio"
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
        'Btn_Cadastro_Pat
        '
        Me.Btn_Cadastro_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Pat.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Pat.Location = New System.Drawing.Point(228, 16)
        Me.Btn_Cadastro_Pat.Name = "Btn_Cadastro_Pat"
        Me.Btn_Cadastro_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Pat.TabIndex = 3
        Me.Btn_Cadastro_Pat.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Pat, "Cadastro")
        Me.Btn_Cadastro_Pat.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Pat
        '
        Me.Btn_Localiza_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Pat.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Pat.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Pat.Name = "Btn_Localiza_Pat"
        Me.Btn_Localiza_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Pat.TabIndex = 2
        Me.Btn_Localiza_Pat.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Pat, "Localiza")
        Me.Btn_Localiza_Pat.UseVisualStyleBackColor = True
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
        'Txt_Ds_Pat
        '
        Me.Txt_Ds_Pat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Pat.Location = New System.Drawing.Point(252, 16)
        Me.Txt_Ds_Pat.MaxLength = 255
        Me.Txt_Ds_Pat.Name = "Txt_Ds_Pat"
        Me.Txt_Ds_Pat.ReadOnly = True
        Me.Txt_Ds_Pat.Size = New System.Drawing.Size(450, 23)
        Me.Txt_Ds_Pat.TabIndex = 4
        Me.Txt_Ds_Pat.TabStop = False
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
        'Gbx_Eq_Seccionador_Retirar
        '
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Dt_Instalacao_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Lbl_Dt_Instalacao_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Dt_Retirado_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Lbl_Dt_Retirado_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Sg_Proprietario_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Ds_Proprietario_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Id_Proprietario_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Lbl_Proprietario_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Id_Posicao_Eq_Seccionador_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Sg_Posicao_Eq_Seccionador_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Lbl_Posicao_Eq_Seccionador_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Ds_Posicao_Eq_Seccionador_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Id_Situacao_Eq_Seccionador_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Sg_Situacao_Eq_Seccionador_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Lbl_Situacao_Eq_Seccionador_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Ds_Situacao_Eq_Seccionador_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Nr_Serie_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Lbl_Nr_Serie_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Lbl_Laudo)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Ds_Laudo_Almox)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Id_Laudo_Almox)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Lbl_Pat_Det_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Id_Pat_Det_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Lbl_Regiao_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Id_Regiao_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Sg_Regiao_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Ds_Regiao_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Lbl_Dt_Retirada)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Dtp_Dt_Retirada)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Ds_Eq_Seccionador_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Lbl_Ds_Eq_Seccionador_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Txt_Id_Eq_Seccionador_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Lbl_Id_Eq_Seccionador_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Btn_Localiza_Outro_Laudo)
        Me.Gbx_Eq_Seccionador_Retirar.Controls.Add(Me.Btn_Localiza_Eq_Seccionador_Old)
        Me.Gbx_Eq_Seccionador_Retirar.Location = New System.Drawing.Point(6, 221)
        Me.Gbx_Eq_Seccionador_Retirar.MinimumSize = New System.Drawing.Size(912, 212)
        Me.Gbx_Eq_Seccionador_Retirar.Name = "Gbx_Eq_Seccionador_Retirar"
        Me.Gbx_Eq_Seccionador_Retirar.Size = New System.Drawing.Size(912, 212)
        Me.Gbx_Eq_Seccionador_Retirar.TabIndex = 4
        Me.Gbx_Eq_Seccionador_Retirar.TabStop = False
        Me.Gbx_Eq_Seccionador_Retirar.Text = "Equipamento Seccionador - Retirar"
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
        Me.Lbl_Dt_Instalacao_Old.Location = New System.Drawing.Point(747, 68)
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
        'Txt_Sg_Proprietario_Old
        '
        Me.Txt_Sg_Proprietario_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Proprietario_Old.Enabled = False
        Me.Txt_Sg_Proprietario_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Proprietario_Old.Location = New System.Drawing.Point(204, 184)
        Me.Txt_Sg_Proprietario_Old.MaxLength = 2
        Me.Txt_Sg_Proprietario_Old.Name = "Txt_Sg_Proprietario_Old"
        Me.Txt_Sg_Proprietario_Old.ReadOnly = True
        Me.Txt_Sg_Proprietario_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Proprietario_Old.TabIndex = 36
        Me.Txt_Sg_Proprietario_Old.TabStop = False
        Me.Txt_Sg_Proprietario_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Proprietario_Old
        '
        Me.Txt_Ds_Proprietario_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Proprietario_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario_Old.Enabled = False
        Me.Txt_Ds_Proprietario_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario_Old.Location = New System.Drawing.Point(238, 184)
        Me.Txt_Ds_Proprietario_Old.MaxLength = 255
        Me.Txt_Ds_Proprietario_Old.Name = "Txt_Ds_Proprietario_Old"
        Me.Txt_Ds_Proprietario_Old.ReadOnly = True
        Me.Txt_Ds_Proprietario_Old.Size = New System.Drawing.Size(668, 23)
        Me.Txt_Ds_Proprietario_Old.TabIndex = 37
        Me.Txt_Ds_Proprietario_Old.TabStop = False
        '
        'Txt_Id_Proprietario_Old
        '
        Me.Txt_Id_Proprietario_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Proprietario_Old.Location = New System.Drawing.Point(73, 184)
        Me.Txt_Id_Proprietario_Old.MaxLength = 20
        Me.Txt_Id_Proprietario_Old.Name = "Txt_Id_Proprietario_Old"
        Me.Txt_Id_Proprietario_Old.ReadOnly = True
        Me.Txt_Id_Proprietario_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Proprietario_Old.TabIndex = 35
        Me.Txt_Id_Proprietario_Old.TabStop = False
        Me.Txt_Id_Proprietario_Old.Text = "0"
        Me.Txt_Id_Proprietario_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Proprietario_Old
        '
        Me.Lbl_Proprietario_Old.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Proprietario_Old.AutoSize = True
        Me.Lbl_Proprietario_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Proprietario_Old.Location = New System.Drawing.Point(6, 187)
        Me.Lbl_Proprietario_Old.Name = "Lbl_Proprietario_Old"
        Me.Lbl_Proprietario_Old.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Proprietario_Old.TabIndex = 34
        Me.Lbl_Proprietario_Old.Text = "Propriet.:"
        Me.Lbl_Proprietario_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Posicao_Eq_Seccionador_Old
        '
        Me.Txt_Id_Posicao_Eq_Seccionador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Posicao_Eq_Seccionador_Old.Location = New System.Drawing.Point(73, 160)
        Me.Txt_Id_Posicao_Eq_Seccionador_Old.MaxLength = 20
        Me.Txt_Id_Posicao_Eq_Seccionador_Old.Name = "Txt_Id_Posicao_Eq_Seccionador_Old"
        Me.Txt_Id_Posicao_Eq_Seccionador_Old.ReadOnly = True
        Me.Txt_Id_Posicao_Eq_Seccionador_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Posicao_Eq_Seccionador_Old.TabIndex = 31
        Me.Txt_Id_Posicao_Eq_Seccionador_Old.TabStop = False
        Me.Txt_Id_Posicao_Eq_Seccionador_Old.Text = "0"
        Me.Txt_Id_Posicao_Eq_Seccionador_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Posicao_Eq_Seccionador_Old
        '
        Me.Txt_Sg_Posicao_Eq_Seccionador_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Posicao_Eq_Seccionador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Posicao_Eq_Seccionador_Old.Location = New System.Drawing.Point(204, 160)
        Me.Txt_Sg_Posicao_Eq_Seccionador_Old.MaxLength = 2
        Me.Txt_Sg_Posicao_Eq_Seccionador_Old.Name = "Txt_Sg_Posicao_Eq_Seccionador_Old"
        Me.Txt_Sg_Posicao_Eq_Seccionador_Old.ReadOnly = True
        Me.Txt_Sg_Posicao_Eq_Seccionador_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Posicao_Eq_Seccionador_Old.TabIndex = 32
        Me.Txt_Sg_Posicao_Eq_Seccionador_Old.TabStop = False
        Me.Txt_Sg_Posicao_Eq_Seccionador_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Posicao_Eq_Seccionador_Old
        '
        Me.Lbl_Posicao_Eq_Seccionador_Old.AutoSize = True
        Me.Lbl_Posicao_Eq_Seccionador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao_Eq_Seccionador_Old.Location = New System.Drawing.Point(6, 164)
        Me.Lbl_Posicao_Eq_Seccionador_Old.Name = "Lbl_Posicao_Eq_Seccionador_Old"
        Me.Lbl_Posicao_Eq_Seccionador_Old.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao_Eq_Seccionador_Old.TabIndex = 30
        Me.Lbl_Posicao_Eq_Seccionador_Old.Text = "Posição:"
        Me.Lbl_Posicao_Eq_Seccionador_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Posicao_Eq_Seccionador_Old
        '
        Me.Txt_Ds_Posicao_Eq_Seccionador_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Posicao_Eq_Seccionador_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Posicao_Eq_Seccionador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Posicao_Eq_Seccionador_Old.Location = New System.Drawing.Point(238, 160)
        Me.Txt_Ds_Posicao_Eq_Seccionador_Old.MaxLength = 255
        Me.Txt_Ds_Posicao_Eq_Seccionador_Old.Name = "Txt_Ds_Posicao_Eq_Seccionador_Old"
        Me.Txt_Ds_Posicao_Eq_Seccionador_Old.ReadOnly = True
        Me.Txt_Ds_Posicao_Eq_Seccionador_Old.Size = New System.Drawing.Size(668, 23)
        Me.Txt_Ds_Posicao_Eq_Seccionador_Old.TabIndex = 33
        Me.Txt_Ds_Posicao_Eq_Seccionador_Old.TabStop = False
        '
        'Txt_Id_Situacao_Eq_Seccionador_Old
        '
        Me.Txt_Id_Situacao_Eq_Seccionador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Eq_Seccionador_Old.Location = New System.Drawing.Point(73, 136)
        Me.Txt_Id_Situacao_Eq_Seccionador_Old.MaxLength = 20
        Me.Txt_Id_Situacao_Eq_Seccionador_Old.Name = "Txt_Id_Situacao_Eq_Seccionador_Old"
        Me.Txt_Id_Situacao_Eq_Seccionador_Old.ReadOnly = True
        Me.Txt_Id_Situacao_Eq_Seccionador_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Eq_Seccionador_Old.TabIndex = 27
        Me.Txt_Id_Situacao_Eq_Seccionador_Old.TabStop = False
        Me.Txt_Id_Situacao_Eq_Seccionador_Old.Text = "0"
        Me.Txt_Id_Situacao_Eq_Seccionador_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Situacao_Eq_Seccionador_Old
        '
        Me.Txt_Sg_Situacao_Eq_Seccionador_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Eq_Seccionador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Eq_Seccionador_Old.Location = New System.Drawing.Point(204, 136)
        Me.Txt_Sg_Situacao_Eq_Seccionador_Old.MaxLength = 2
        Me.Txt_Sg_Situacao_Eq_Seccionador_Old.Name = "Txt_Sg_Situacao_Eq_Seccionador_Old"
        Me.Txt_Sg_Situacao_Eq_Seccionador_Old.ReadOnly = True
        Me.Txt_Sg_Situacao_Eq_Seccionador_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Situacao_Eq_Seccionador_Old.TabIndex = 28
        Me.Txt_Sg_Situacao_Eq_Seccionador_Old.TabStop = False
        Me.Txt_Sg_Situacao_Eq_Seccionador_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Situacao_Eq_Seccionador_Old
        '
        Me.Lbl_Situacao_Eq_Seccionador_Old.AutoSize = True
        Me.Lbl_Situacao_Eq_Seccionador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Eq_Seccionador_Old.Location = New System.Drawing.Point(6, 140)
        Me.Lbl_Situacao_Eq_Seccionador_Old.Name = "Lbl_Situacao_Eq_Seccionador_Old"
        Me.Lbl_Situacao_Eq_Seccionador_Old.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Eq_Seccionador_Old.TabIndex = 26
        Me.Lbl_Situacao_Eq_Seccionador_Old.Text = "Situação:"
        Me.Lbl_Situacao_Eq_Seccionador_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Situacao_Eq_Seccionador_Old
        '
        Me.Txt_Ds_Situacao_Eq_Seccionador_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Eq_Seccionador_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Eq_Seccionador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Eq_Seccionador_Old.Location = New System.Drawing.Point(238, 136)
        Me.Txt_Ds_Situacao_Eq_Seccionador_Old.MaxLength = 255
        Me.Txt_Ds_Situacao_Eq_Seccionador_Old.Name = "Txt_Ds_Situacao_Eq_Seccionador_Old"
        Me.Txt_Ds_Situacao_Eq_Seccionador_Old.ReadOnly = True
        Me.Txt_Ds_Situacao_Eq_Seccionador_Old.Size = New System.Drawing.Size(668, 23)
        Me.Txt_Ds_Situacao_Eq_Seccionador_Old.TabIndex = 29
        Me.Txt_Ds_Situacao_Eq_Seccionador_Old.TabStop = False
        '
        'Txt_Nr_Serie_Old
        '
        Me.Txt_Nr_Serie_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Nr_Serie_Old.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Nr_Serie_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nr_Serie_Old.Location = New System.Drawing.Point(321, 16)
        Me.Txt_Nr_Serie_Old.MaxLength = 50
        Me.Txt_Nr_Serie_Old.Name = "Txt_Nr_Serie_Old"
        Me.Txt_Nr_Serie_Old.ReadOnly = True
        Me.Txt_Nr_Serie_Old.Size = New System.Drawing.Size(389, 23)
        Me.Txt_Nr_Serie_Old.TabIndex = 4
        Me.Txt_Nr_Serie_Old.TabStop = False
        '
        'Lbl_Nr_Serie_Old
        '
        Me.Lbl_Nr_Serie_Old.AutoSize = True
        Me.Lbl_Nr_Serie_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Nr_Serie_Old.Location = New System.Drawing.Point(261, 20)
        Me.Lbl_Nr_Serie_Old.Name = "Lbl_Nr_Serie_Old"
        Me.Lbl_Nr_Serie_Old.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Nr_Serie_Old.TabIndex = 3
        Me.Lbl_Nr_Serie_Old.Text = "Número:"
        Me.Lbl_Nr_Serie_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Laudo
        '
        Me.Lbl_Laudo.AutoSize = True
        Me.Lbl_Laudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Laudo.Location = New System.Drawing.Point(6, 116)
        Me.Lbl_Laudo.Name = "Lbl_Laudo"
        Me.Lbl_Laudo.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Laudo.TabIndex = 22
        Me.Lbl_Laudo.Text = "Laudo:"
        Me.Lbl_Laudo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Laudo_Almox
        '
        Me.Txt_Ds_Laudo_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Laudo_Almox.Location = New System.Drawing.Point(238, 112)
        Me.Txt_Ds_Laudo_Almox.MaxLength = 255
        Me.Txt_Ds_Laudo_Almox.Name = "Txt_Ds_Laudo_Almox"
        Me.Txt_Ds_Laudo_Almox.ReadOnly = True
        Me.Txt_Ds_Laudo_Almox.Size = New System.Drawing.Size(668, 23)
        Me.Txt_Ds_Laudo_Almox.TabIndex = 25
        Me.Txt_Ds_Laudo_Almox.TabStop = False
        '
        'Txt_Id_Laudo_Almox
        '
        Me.Txt_Id_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Laudo_Almox.Location = New System.Drawing.Point(73, 112)
        Me.Txt_Id_Laudo_Almox.MaxLength = 20
        Me.Txt_Id_Laudo_Almox.Name = "Txt_Id_Laudo_Almox"
        Me.Txt_Id_Laudo_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Laudo_Almox.TabIndex = 23
        Me.Txt_Id_Laudo_Almox.Text = "0"
        Me.Txt_Id_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Lbl_Pat_Det_Old.Location = New System.Drawing.Point(6, 90)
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
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabIndex = 19
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabStop = False
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(238, 88)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.MaxLength = 255
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(136, 23)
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
        Me.Txt_Sg_Regiao_Old.Size = New System.Drawing.Size(33, 23)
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
        Me.Txt_Ds_Regiao_Old.Location = New System.Drawing.Point(238, 64)
        Me.Txt_Ds_Regiao_Old.MaxLength = 255
        Me.Txt_Ds_Regiao_Old.Name = "Txt_Ds_Regiao_Old"
        Me.Txt_Ds_Regiao_Old.ReadOnly = True
        Me.Txt_Ds_Regiao_Old.Size = New System.Drawing.Size(338, 23)
        Me.Txt_Ds_Regiao_Old.TabIndex = 12
        Me.Txt_Ds_Regiao_Old.TabStop = False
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
        'Dtp_Dt_Retirada
        '
        Me.Dtp_Dt_Retirada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Retirada.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Retirada.Location = New System.Drawing.Point(811, 16)
        Me.Dtp_Dt_Retirada.Name = "Dtp_Dt_Retirada"
        Me.Dtp_Dt_Retirada.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Retirada.TabIndex = 6
        '
        'Txt_Ds_Eq_Seccionador_Old
        '
        Me.Txt_Ds_Eq_Seccionador_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Eq_Seccionador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Eq_Seccionador_Old.Location = New System.Drawing.Point(73, 40)
        Me.Txt_Ds_Eq_Seccionador_Old.MaxLength = 255
        Me.Txt_Ds_Eq_Seccionador_Old.Name = "Txt_Ds_Eq_Seccionador_Old"
        Me.Txt_Ds_Eq_Seccionador_Old.ReadOnly = True
        Me.Txt_Ds_Eq_Seccionador_Old.Size = New System.Drawing.Size(833, 23)
        Me.Txt_Ds_Eq_Seccionador_Old.TabIndex = 8
        Me.Txt_Ds_Eq_Seccionador_Old.TabStop = False
        '
        'Lbl_Ds_Eq_Seccionador_Old
        '
        Me.Lbl_Ds_Eq_Seccionador_Old.AutoSize = True
        Me.Lbl_Ds_Eq_Seccionador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Eq_Seccionador_Old.Location = New System.Drawing.Point(6, 44)
        Me.Lbl_Ds_Eq_Seccionador_Old.Name = "Lbl_Ds_Eq_Seccionador_Old"
        Me.Lbl_Ds_Eq_Seccionador_Old.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Eq_Seccionador_Old.TabIndex = 7
        Me.Lbl_Ds_Eq_Seccionador_Old.Text = "Descrição:"
        Me.Lbl_Ds_Eq_Seccionador_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Eq_Seccionador_Old
        '
        Me.Txt_Id_Eq_Seccionador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Eq_Seccionador_Old.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Eq_Seccionador_Old.MaxLength = 20
        Me.Txt_Id_Eq_Seccionador_Old.Name = "Txt_Id_Eq_Seccionador_Old"
        Me.Txt_Id_Eq_Seccionador_Old.ReadOnly = True
        Me.Txt_Id_Eq_Seccionador_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Eq_Seccionador_Old.TabIndex = 1
        Me.Txt_Id_Eq_Seccionador_Old.TabStop = False
        Me.Txt_Id_Eq_Seccionador_Old.Text = "0"
        Me.Txt_Id_Eq_Seccionador_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id_Eq_Seccionador_Old
        '
        Me.Lbl_Id_Eq_Seccionador_Old.AutoSize = True
        Me.Lbl_Id_Eq_Seccionador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Eq_Seccionador_Old.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Eq_Seccionador_Old.Name = "Lbl_Id_Eq_Seccionador_Old"
        Me.Lbl_Id_Eq_Seccionador_Old.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Eq_Seccionador_Old.TabIndex = 0
        Me.Lbl_Id_Eq_Seccionador_Old.Text = "Código:"
        Me.Lbl_Id_Eq_Seccionador_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Localiza_Outro_Laudo
        '
        Me.Btn_Localiza_Outro_Laudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Outro_Laudo.Image = My.Resources.Resources._22
        Me.Btn_Localiza_Outro_Laudo.Location = New System.Drawing.Point(205, 112)
        Me.Btn_Localiza_Outro_Laudo.Name = "Btn_Localiza_Outro_Laudo"
        Me.Btn_Localiza_Outro_Laudo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Outro_Laudo.TabIndex = 24
        Me.Btn_Localiza_Outro_Laudo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Outro_Laudo, "Localiza Outro Laudo")
        Me.Btn_Localiza_Outro_Laudo.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Eq_Seccionador_Old
        '
        Me.Btn_Localiza_Eq_Seccionador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Eq_Seccionador_Old.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Eq_Seccionador_Old.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Eq_Seccionador_Old.Name = "Btn_Localiza_Eq_Seccionador_Old"
        Me.Btn_Localiza_Eq_Seccionador_Old.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Eq_Seccionador_Old.TabIndex = 2
        Me.Btn_Localiza_Eq_Seccionador_Old.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Eq_Seccionador_Old, "Localiza")
        Me.Btn_Localiza_Eq_Seccionador_Old.UseVisualStyleBackColor = True
        '
        'Gbx_Tipo_Pnt_Causas
        '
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
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.CheckBox1)
        Me.Gbx_Tipo_Pnt_Causas.Location = New System.Drawing.Point(6, 433)
        Me.Gbx_Tipo_Pnt_Causas.MinimumSize = New System.Drawing.Size(912, 44)
        Me.Gbx_Tipo_Pnt_Causas.Name = "Gbx_Tipo_Pnt_Causas"
        Me.Gbx_Tipo_Pnt_Causas.Size = New System.Drawing.Size(912, 44)
        Me.Gbx_Tipo_Pnt_Causas.TabIndex = 5
        Me.Gbx_Tipo_Pnt_Causas.TabStop = False
        Me.Gbx_Tipo_Pnt_Causas.Text = "Motivo - Causas"
        '
        'Btn_Reg_Ult_Tipo_Pnt_Causas
        '
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Image = My.Resources.Resources.seta_ultimo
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
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.Image = My.Resources.Resources.seta_primeiro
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
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.Image = My.Resources.Resources.seta_proximo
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
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.Image = My.Resources.Resources.seta_anterior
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
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Image = My.Resources.Resources.add1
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
    End Sub

End Class
