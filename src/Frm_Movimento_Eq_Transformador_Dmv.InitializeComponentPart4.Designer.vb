Partial Class Frm_Movimento_Eq_Transformador_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Lbl_Tipo_Pnt_Mov_Clas
        '
        Me.Lbl_Tipo_Pnt_Mov_Clas.AutoSize = True
        Me.Lbl_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(6, 42)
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
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(379, 38)
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.MaxLength = 255
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Name = "Txt_Ds_Tipo_Pnt_Mov_Clas"
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.ReadOnly = True
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(524, 23)
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.TabIndex = 19
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas.TabStop = False
        '
        'Txt_Id_Tipo_Pnt_Mov_Clas
        '
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(73, 38)
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.MaxLength = 20
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Name = "Txt_Id_Tipo_Pnt_Mov_Clas"
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.TabIndex = 11
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.Text = "0"
        Me.Txt_Id_Tipo_Pnt_Mov_Clas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Observacao
        '
        Me.Lbl_Observacao.AutoSize = True
        Me.Lbl_Observacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Observacao.Location = New System.Drawing.Point(6, 66)
        Me.Lbl_Observacao.Name = "Lbl_Observacao"
        Me.Lbl_Observacao.Size = New System.Drawing.Size(34, 15)
        Me.Lbl_Observacao.TabIndex = 20
        Me.Lbl_Observacao.Text = "Obs.:"
        Me.Lbl_Observacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Observacao
        '
        Me.Txt_Observacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Observacao.Location = New System.Drawing.Point(73, 62)
        Me.Txt_Observacao.MaxLength = 255
        Me.Txt_Observacao.Multiline = True
        Me.Txt_Observacao.Name = "Txt_Observacao"
        Me.Txt_Observacao.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Observacao.Size = New System.Drawing.Size(830, 33)
        Me.Txt_Observacao.TabIndex = 21
        '
        'Txt_Sg_Tipo_Motivo_Movimento
        '
        Me.Txt_Sg_Tipo_Motivo_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(344, 16)
        Me.Txt_Sg_Tipo_Motivo_Movimento.MaxLength = 2
        Me.Txt_Sg_Tipo_Motivo_Movimento.Name = "Txt_Sg_Tipo_Motivo_Movimento"
        Me.Txt_Sg_Tipo_Motivo_Movimento.ReadOnly = True
        Me.Txt_Sg_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Motivo_Movimento.TabIndex = 8
        Me.Txt_Sg_Tipo_Motivo_Movimento.TabStop = False
        Me.Txt_Sg_Tipo_Motivo_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Motivo_Movimento
        '
        Me.Lbl_Tipo_Motivo_Movimento.AutoSize = True
        Me.Lbl_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Tipo_Motivo_Movimento.Name = "Lbl_Tipo_Motivo_Movimento"
        Me.Lbl_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(48, 15)
        Me.Lbl_Tipo_Motivo_Movimento.TabIndex = 0
        Me.Lbl_Tipo_Motivo_Movimento.Text = "Motivo:"
        Me.Lbl_Tipo_Motivo_Movimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Motivo_Movimento
        '
        Me.Txt_Ds_Tipo_Motivo_Movimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Motivo_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(379, 16)
        Me.Txt_Ds_Tipo_Motivo_Movimento.MaxLength = 255
        Me.Txt_Ds_Tipo_Motivo_Movimento.Name = "Txt_Ds_Tipo_Motivo_Movimento"
        Me.Txt_Ds_Tipo_Motivo_Movimento.ReadOnly = True
        Me.Txt_Ds_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(524, 23)
        Me.Txt_Ds_Tipo_Motivo_Movimento.TabIndex = 9
        Me.Txt_Ds_Tipo_Motivo_Movimento.TabStop = False
        '
        'Txt_Id_Tipo_Motivo_Movimento
        '
        Me.Txt_Id_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Tipo_Motivo_Movimento.MaxLength = 20
        Me.Txt_Id_Tipo_Motivo_Movimento.Name = "Txt_Id_Tipo_Motivo_Movimento"
        Me.Txt_Id_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Motivo_Movimento.TabIndex = 1
        Me.Txt_Id_Tipo_Motivo_Movimento.Text = "0"
        Me.Txt_Id_Tipo_Motivo_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Chk_Desativa
        '
        Me.Chk_Desativa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Desativa.AutoSize = True
        Me.Chk_Desativa.Location = New System.Drawing.Point(836, 19)
        Me.Chk_Desativa.Name = "Chk_Desativa"
        Me.Chk_Desativa.Size = New System.Drawing.Size(70, 19)
        Me.Chk_Desativa.TabIndex = 10
        Me.Chk_Desativa.TabStop = False
        Me.Chk_Desativa.Text = "Desativa"
        Me.Chk_Desativa.UseVisualStyleBackColor = True
        '
        'Gbx_Os_Comercial
        '
        Me.Gbx_Os_Comercial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Status_Sub_Os_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Status_Os_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Lbl_Sequencia_Os)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Class_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Sequencia_Os)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Id_Sub_Os_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Id_Os_Comercial)
        Me.Gbx_Os_Comercial.Location = New System.Drawing.Point(6, 93)
        Me.Gbx_Os_Comercial.MinimumSize = New System.Drawing.Size(912, 44)
        Me.Gbx_Os_Comercial.Name = "Gbx_Os_Comercial"
        Me.Gbx_Os_Comercial.Size = New System.Drawing.Size(912, 44)
        Me.Gbx_Os_Comercial.TabIndex = 2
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
        Me.Txt_Class_Comercial.Location = New System.Drawing.Point(324, 16)
        Me.Txt_Class_Comercial.MaxLength = 255
        Me.Txt_Class_Comercial.Name = "Txt_Class_Comercial"
        Me.Txt_Class_Comercial.ReadOnly = True
        Me.Txt_Class_Comercial.Size = New System.Drawing.Size(389, 23)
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
        Me.Txt_Id_Sub_Os_Comercial.Location = New System.Drawing.Point(299, 16)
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
        Me.Gbx_Pat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Dt_Termino)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Dt_Inicio)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Id_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Cadastro_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Localiza_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Id_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Ds_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Dt_Termino)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Dt_Inicio)
        Me.Gbx_Pat.Location = New System.Drawing.Point(6, 137)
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
        Me.Txt_Ds_Pat.Location = New System.Drawing.Point(251, 16)
        Me.Txt_Ds_Pat.MaxLength = 255
        Me.Txt_Ds_Pat.Name = "Txt_Ds_Pat"
        Me.Txt_Ds_Pat.ReadOnly = True
        Me.Txt_Ds_Pat.Size = New System.Drawing.Size(462, 23)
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
        'Tcl_Dados
        '
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Almoxarifado)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Validacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Laudo)
        Me.Tcl_Dados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tcl_Dados.Location = New System.Drawing.Point(3, 3)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(948, 589)
        Me.Tcl_Dados.TabIndex = 0
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.AutoScroll = True
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Un_Transformador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Tipo_Pnt_Movimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Os_Comercial)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Pat)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Eq_Transformador_Retirar)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Tipo_Pnt_Causas)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Eq_Transformador_Instalar)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Tipo_Pnt_Mov_Clas)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Gbx_Tipo_Pnt_Movimento
        '
        Me.Gbx_Tipo_Pnt_Movimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Reg_Ult_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Reg_Pri_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Reg_Prox_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Reg_Ant_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Cadastro_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Txt_Sg_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Lbl_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Txt_Ds_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Btn_Localiza_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Controls.Add(Me.Txt_Id_Tipo_Pnt_Movimento)
        Me.Gbx_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(6, 49)
        Me.Gbx_Tipo_Pnt_Movimento.MinimumSize = New System.Drawing.Size(912, 44)
        Me.Gbx_Tipo_Pnt_Movimento.Name = "Gbx_Tipo_Pnt_Movimento"
        Me.Gbx_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(912, 44)
        Me.Gbx_Tipo_Pnt_Movimento.TabIndex = 1
        Me.Gbx_Tipo_Pnt_Movimento.TabStop = False
        Me.Gbx_Tipo_Pnt_Movimento.Text = "Tipo do Movimento"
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
        Me.Txt_Ds_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(379, 16)
        Me.Txt_Ds_Tipo_Pnt_Movimento.MaxLength = 255
        Me.Txt_Ds_Tipo_Pnt_Movimento.Name = "Txt_Ds_Tipo_Pnt_Movimento"
        Me.Txt_Ds_Tipo_Pnt_Movimento.ReadOnly = True
        Me.Txt_Ds_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(527, 23)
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
        'Gbx_Tipo_Pnt_Causas
        '
        Me.Gbx_Tipo_Pnt_Causas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Chk_Desativa)
        Me.Gbx_Tipo_Pnt_Causas.Location = New System.Drawing.Point(6, 379)
        Me.Gbx_Tipo_Pnt_Causas.MinimumSize = New System.Drawing.Size(912, 44)
        Me.Gbx_Tipo_Pnt_Causas.Name = "Gbx_Tipo_Pnt_Causas"
        Me.Gbx_Tipo_Pnt_Causas.Size = New System.Drawing.Size(912, 44)
        Me.Gbx_Tipo_Pnt_Causas.TabIndex = 5
        Me.Gbx_Tipo_Pnt_Causas.TabStop = False
        Me.Gbx_Tipo_Pnt_Causas.Text = "Motivo - Causas"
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
        Me.Txt_Ds_Tipo_Pnt_Causas.Location = New System.Drawing.Point(379, 16)
        Me.Txt_Ds_Tipo_Pnt_Causas.MaxLength = 255
        Me.Txt_Ds_Tipo_Pnt_Causas.Name = "Txt_Ds_Tipo_Pnt_Causas"
        Me.Txt_Ds_Tipo_Pnt_Causas.ReadOnly = True
        Me.Txt_Ds_Tipo_Pnt_Causas.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Tipo_Pnt_Causas.TabIndex = 9
        Me.Txt_Ds_Tipo_Pnt_Causas.TabStop = False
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
        'Tcl_Dados_Tpg_Almoxarifado
        '
        Me.Tcl_Dados_Tpg_Almoxarifado.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Gbx_Saida_Almox)
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Gbx_Eq_Transformador_New)
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Gbx_Laudo_Almox)
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Gbx_Eq_Transformador_Old)
        Me.Tcl_Dados_Tpg_Almoxarifado.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Almoxarifado.Name = "Tcl_Dados_Tpg_Almoxarifado"
        Me.Tcl_Dados_Tpg_Almoxarifado.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Almoxarifado.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Almoxarifado.TabIndex = 1
        Me.Tcl_Dados_Tpg_Almoxarifado.Text = "Almoxarifado"
        '
        'Gbx_Saida_Almox
        '
        Me.Gbx_Saida_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Gbx_Saida_Almox.Controls.Add(Me.Dwg_Saida_Det_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Txt_Id_Ordem_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Lbl_Tipo_Ordem_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Lbl_Sub_Ordem_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Lbl_Ordem_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Txt_Sub_Ordem_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Txt_Tipo_Ordem_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Txt_Ordem_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Txt_Data_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Lbl_Data_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Txt_Data_Requisicao_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Lbl_Data_Requisicao_Almox)
        Me.Gbx_Saida_Almox.ForeColor = System.Drawing.Color.Blue
        Me.Gbx_Saida_Almox.Location = New System.Drawing.Point(6, 391)
        Me.Gbx_Saida_Almox.MinimumSize = New System.Drawing.Size(928, 165)
        Me.Gbx_Saida_Almox.Name = "Gbx_Saida_Almox"
        Me.Gbx_Saida_Almox.Size = New System.Drawing.Size(928, 165)
        Me.Gbx_Saida_Almox.TabIndex = 3
        Me.Gbx_Saida_Almox.TabStop = False
        Me.Gbx_Saida_Almox.Text = "Requisição"
        '
        'Dwg_Saida_Det_Almox
        '
        Me.Dwg_Saida_Det_Almox.AllowUserToAddRows = False
        Me.Dwg_Saida_Det_Almox.AllowUserToDeleteRows = False
        Me.Dwg_Saida_Det_Almox.AllowUserToOrderColumns = True
        Me.Dwg_Saida_Det_Almox.AllowUserToResizeRows = False
        Me.Dwg_Saida_Det_Almox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dwg_Saida_Det_Almox.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Saida_Det_Almox.EnableHeadersVisualStyles = False
        Me.Dwg_Saida_Det_Almox.Location = New System.Drawing.Point(9, 45)
        Me.Dwg_Saida_Det_Almox.MultiSelect = False
        Me.Dwg_Saida_Det_Almox.Name = "Dwg_Saida_Det_Almox"
        Me.Dwg_Saida_Det_Almox.ReadOnly = True
        Me.Dwg_Saida_Det_Almox.RowHeadersVisible = False
        Me.Dwg_Saida_Det_Almox.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Saida_Det_Almox.ShowCellErrors = False
        Me.Dwg_Saida_Det_Almox.ShowCellToolTips = False
        Me.Dwg_Saida_Det_Almox.ShowEditingIcon = False
        Me.Dwg_Saida_Det_Almox.ShowRowErrors = False
        Me.Dwg_Saida_Det_Almox.Size = New System.Drawing.Size(913, 114)
        Me.Dwg_Saida_Det_Almox.TabIndex = 11
        '
        'Txt_Id_Ordem_Saida_Almox
        '
        Me.Txt_Id_Ordem_Saida_Almox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Id_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Id_Ordem_Saida_Almox.Location = New System.Drawing.Point(895, 16)
        Me.Txt_Id_Ordem_Saida_Almox.MaxLength = 20
        Me.Txt_Id_Ordem_Saida_Almox.Name = "Txt_Id_Ordem_Saida_Almox"
        Me.Txt_Id_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Id_Ordem_Saida_Almox.Size = New System.Drawing.Size(27, 23)
        Me.Txt_Id_Ordem_Saida_Almox.TabIndex = 10
        Me.Txt_Id_Ordem_Saida_Almox.TabStop = False
        Me.Txt_Id_Ordem_Saida_Almox.Text = "0"
        Me.Txt_Id_Ordem_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Ordem_Saida_Almox.Visible = False
        '
        'Lbl_Tipo_Ordem_Saida_Almox
        '
        Me.Lbl_Tipo_Ordem_Saida_Almox.AutoSize = True
        Me.Lbl_Tipo_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Tipo_Ordem_Saida_Almox.Location = New System.Drawing.Point(677, 20)
        Me.Lbl_Tipo_Ordem_Saida_Almox.Name = "Lbl_Tipo_Ordem_Saida_Almox"
        Me.Lbl_Tipo_Ordem_Saida_Almox.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Ordem_Saida_Almox.TabIndex = 8
        Me.Lbl_Tipo_Ordem_Saida_Almox.Text = "Tipo:"
        Me.Lbl_Tipo_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Sub_Ordem_Saida_Almox
        '
        Me.Lbl_Sub_Ordem_Saida_Almox.AutoSize = True
        Me.Lbl_Sub_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sub_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Sub_Ordem_Saida_Almox.Location = New System.Drawing.Point(457, 20)
        Me.Lbl_Sub_Ordem_Saida_Almox.Name = "Lbl_Sub_Ordem_Saida_Almox"
        Me.Lbl_Sub_Ordem_Saida_Almox.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Sub_Ordem_Saida_Almox.TabIndex = 6
        Me.Lbl_Sub_Ordem_Saida_Almox.Text = "Sub-Ordem:"
        Me.Lbl_Sub_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ordem_Saida_Almox
        '
        Me.Lbl_Ordem_Saida_Almox.AutoSize = True
        Me.Lbl_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ordem_Saida_Almox.Location = New System.Drawing.Point(262, 20)
        Me.Lbl_Ordem_Saida_Almox.Name = "Lbl_Ordem_Saida_Almox"
        Me.Lbl_Ordem_Saida_Almox.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Ordem_Saida_Almox.TabIndex = 4
        Me.Lbl_Ordem_Saida_Almox.Text = "Ordem:"
        Me.Lbl_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sub_Ordem_Saida_Almox
        '
        Me.Txt_Sub_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sub_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sub_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Sub_Ordem_Saida_Almox.Location = New System.Drawing.Point(535, 16)
        Me.Txt_Sub_Ordem_Saida_Almox.MaxLength = 255
        Me.Txt_Sub_Ordem_Saida_Almox.Name = "Txt_Sub_Ordem_Saida_Almox"
        Me.Txt_Sub_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Sub_Ordem_Saida_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Sub_Ordem_Saida_Almox.TabIndex = 7
        Me.Txt_Sub_Ordem_Saida_Almox.TabStop = False
        '
        'Txt_Tipo_Ordem_Saida_Almox
        '
        Me.Txt_Tipo_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Tipo_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tipo_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Tipo_Ordem_Saida_Almox.Location = New System.Drawing.Point(716, 16)
        Me.Txt_Tipo_Ordem_Saida_Almox.MaxLength = 10
        Me.Txt_Tipo_Ordem_Saida_Almox.Name = "Txt_Tipo_Ordem_Saida_Almox"
        Me.Txt_Tipo_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Tipo_Ordem_Saida_Almox.Size = New System.Drawing.Size(41, 23)
        Me.Txt_Tipo_Ordem_Saida_Almox.TabIndex = 9
        Me.Txt_Tipo_Ordem_Saida_Almox.TabStop = False
        Me.Txt_Tipo_Ordem_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ordem_Saida_Almox
        '
        Me.Txt_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ordem_Saida_Almox.Location = New System.Drawing.Point(315, 16)
        Me.Txt_Ordem_Saida_Almox.MaxLength = 255
        Me.Txt_Ordem_Saida_Almox.Name = "Txt_Ordem_Saida_Almox"
        Me.Txt_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Ordem_Saida_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Ordem_Saida_Almox.TabIndex = 5
        Me.Txt_Ordem_Saida_Almox.TabStop = False
        '
        'Txt_Data_Saida_Almox
        '
        Me.Txt_Data_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Data_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Data_Saida_Almox.Location = New System.Drawing.Point(184, 16)
        Me.Txt_Data_Saida_Almox.MaxLength = 255
        Me.Txt_Data_Saida_Almox.Name = "Txt_Data_Saida_Almox"
        Me.Txt_Data_Saida_Almox.ReadOnly = True
        Me.Txt_Data_Saida_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Data_Saida_Almox.TabIndex = 3
        Me.Txt_Data_Saida_Almox.TabStop = False
        Me.Txt_Data_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Data_Saida_Almox
        '
        Me.Lbl_Data_Saida_Almox.AutoSize = True
        Me.Lbl_Data_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Saida_Almox.Location = New System.Drawing.Point(132, 20)
        Me.Lbl_Data_Saida_Almox.Name = "Lbl_Data_Saida_Almox"
        Me.Lbl_Data_Saida_Almox.Size = New System.Drawing.Size(38, 15)
        Me.Lbl_Data_Saida_Almox.TabIndex = 2
        Me.Lbl_Data_Saida_Almox.Text = "Saída:"
        Me.Lbl_Data_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Data_Requisicao_Almox
        '
        Me.Txt_Data_Requisicao_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Data_Requisicao_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Data_Requisicao_Almox.Location = New System.Drawing.Point(54, 16)
        Me.Txt_Data_Requisicao_Almox.MaxLength = 255
        Me.Txt_Data_Requisicao_Almox.Name = "Txt_Data_Requisicao_Almox"
        Me.Txt_Data_Requisicao_Almox.ReadOnly = True
        Me.Txt_Data_Requisicao_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Data_Requisicao_Almox.TabIndex = 1
        Me.Txt_Data_Requisicao_Almox.TabStop = False
        Me.Txt_Data_Requisicao_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Data_Requisicao_Almox
        '
        Me.Lbl_Data_Requisicao_Almox.AutoSize = True
        Me.Lbl_Data_Requisicao_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Requisicao_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Requisicao_Almox.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Data_Requisicao_Almox.Name = "Lbl_Data_Requisicao_Almox"
        Me.Lbl_Data_Requisicao_Almox.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Data_Requisicao_Almox.TabIndex = 0
        Me.Lbl_Data_Requisicao_Almox.Text = "Req.:"
        Me.Lbl_Data_Requisicao_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Eq_Transformador_New
        '
        Me.Gbx_Eq_Transformador_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Eq_Transformador_New.Controls.Add(Me.Txt_Sg_Tipo_Fases_Polos_New)
        Me.Gbx_Eq_Transformador_New.Controls.Add(Me.Lbl_Tipo_Fases_Polos_New)
        Me.Gbx_Eq_Transformador_New.Controls.Add(Me.Txt_Ds_Tipo_Fases_Polos_New)
        Me.Gbx_Eq_Transformador_New.Controls.Add(Me.Txt_Id_Tipo_Fases_Polos_New)
        Me.Gbx_Eq_Transformador_New.Controls.Add(Me.Txt_Sg_Tipo_Transformador_New)
        Me.Gbx_Eq_Transformador_New.Controls.Add(Me.Lbl_Tipo_Transformador_New)
        Me.Gbx_Eq_Transformador_New.Controls.Add(Me.Txt_Ds_Tipo_Transformador_New)
        Me.Gbx_Eq_Transformador_New.Controls.Add(Me.Txt_Id_Tipo_Transformador_New)
        Me.Gbx_Eq_Transformador_New.Controls.Add(Me.Lbl_Material_Almox_New)
        Me.Gbx_Eq_Transformador_New.Controls.Add(Me.Txt_Ds_Material_Almox_New)
        Me.Gbx_Eq_Transformador_New.Controls.Add(Me.Txt_Id_Material_Almox_New)
        Me.Gbx_Eq_Transformador_New.Controls.Add(Me.Txt_Vl_Tipo_Potencia_Aparente_New)
        Me.Gbx_Eq_Transformador_New.Controls.Add(Me.Lbl_Tipo_Potencia_Aparente_New)
        Me.Gbx_Eq_Transformador_New.Controls.Add(Me.Txt_Ds_Tipo_Potencia_Aparente_New)
        Me.Gbx_Eq_Transformador_New.Controls.Add(Me.Txt_Id_Tipo_Potencia_Aparente_New)
        Me.Gbx_Eq_Transformador_New.Location = New System.Drawing.Point(6, 281)
        Me.Gbx_Eq_Transformador_New.MinimumSize = New System.Drawing.Size(928, 110)
        Me.Gbx_Eq_Transformador_New.Name = "Gbx_Eq_Transformador_New"
        Me.Gbx_Eq_Transformador_New.Size = New System.Drawing.Size(928, 110)
        Me.Gbx_Eq_Transformador_New.TabIndex = 2
        Me.Gbx_Eq_Transformador_New.TabStop = False
        Me.Gbx_Eq_Transformador_New.Text = "Equipamento Transformador - Instalar"
        '
        'Gbx_Laudo_Almox
        '
        Me.Gbx_Laudo_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Dwg_Laudo_Det_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Txt_Id_Ordem_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Lbl_Tipo_Ordem_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Lbl_Sub_Ordem_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Lbl_Ordem_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Txt_Sub_Ordem_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Txt_Tipo_Ordem_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Txt_Ordem_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Txt_Data_Apontamento_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Lbl_Data_Apontamento_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Txt_Data_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Lbl_Data_Laudo_Almox)
        Me.Gbx_Laudo_Almox.ForeColor = System.Drawing.Color.Red
        Me.Gbx_Laudo_Almox.Location = New System.Drawing.Point(6, 116)
        Me.Gbx_Laudo_Almox.MinimumSize = New System.Drawing.Size(928, 165)
        Me.Gbx_Laudo_Almox.Name = "Gbx_Laudo_Almox"
        Me.Gbx_Laudo_Almox.Size = New System.Drawing.Size(928, 165)
        Me.Gbx_Laudo_Almox.TabIndex = 1
        Me.Gbx_Laudo_Almox.TabStop = False
        Me.Gbx_Laudo_Almox.Text = "Laudo"
        '
        'Dwg_Laudo_Det_Almox
        '
        Me.Dwg_Laudo_Det_Almox.AllowUserToAddRows = False
        Me.Dwg_Laudo_Det_Almox.AllowUserToDeleteRows = False
        Me.Dwg_Laudo_Det_Almox.AllowUserToOrderColumns = True
        Me.Dwg_Laudo_Det_Almox.AllowUserToResizeRows = False
        Me.Dwg_Laudo_Det_Almox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dwg_Laudo_Det_Almox.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Laudo_Det_Almox.EnableHeadersVisualStyles = False
        Me.Dwg_Laudo_Det_Almox.Location = New System.Drawing.Point(7, 45)
        Me.Dwg_Laudo_Det_Almox.MultiSelect = False
        Me.Dwg_Laudo_Det_Almox.Name = "Dwg_Laudo_Det_Almox"
        Me.Dwg_Laudo_Det_Almox.ReadOnly = True
        Me.Dwg_Laudo_Det_Almox.RowHeadersVisible = False
        Me.Dwg_Laudo_Det_Almox.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Laudo_Det_Almox.ShowCellErrors = False
        Me.Dwg_Laudo_Det_Almox.ShowCellToolTips = False
        Me.Dwg_Laudo_Det_Almox.ShowEditingIcon = False
        Me.Dwg_Laudo_Det_Almox.ShowRowErrors = False
        Me.Dwg_Laudo_Det_Almox.Size = New System.Drawing.Size(913, 114)
        Me.Dwg_Laudo_Det_Almox.TabIndex = 11
        '
        'Txt_Id_Ordem_Laudo_Almox
        '
        Me.Txt_Id_Ordem_Laudo_Almox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Id_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Id_Ordem_Laudo_Almox.Location = New System.Drawing.Point(893, 16)
        Me.Txt_Id_Ordem_Laudo_Almox.MaxLength = 20
        Me.Txt_Id_Ordem_Laudo_Almox.Name = "Txt_Id_Ordem_Laudo_Almox"
        Me.Txt_Id_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Id_Ordem_Laudo_Almox.Size = New System.Drawing.Size(27, 23)
        Me.Txt_Id_Ordem_Laudo_Almox.TabIndex = 10
        Me.Txt_Id_Ordem_Laudo_Almox.TabStop = False
        Me.Txt_Id_Ordem_Laudo_Almox.Text = "0"
        Me.Txt_Id_Ordem_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Ordem_Laudo_Almox.Visible = False
        '
        'Lbl_Tipo_Ordem_Laudo_Almox
        '
        Me.Lbl_Tipo_Ordem_Laudo_Almox.AutoSize = True
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Location = New System.Drawing.Point(677, 20)
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Name = "Lbl_Tipo_Ordem_Laudo_Almox"
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Ordem_Laudo_Almox.TabIndex = 8
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Text = "Tipo:"
        Me.Lbl_Tipo_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Sub_Ordem_Laudo_Almox
        '
        Me.Lbl_Sub_Ordem_Laudo_Almox.AutoSize = True
        Me.Lbl_Sub_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sub_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Sub_Ordem_Laudo_Almox.Location = New System.Drawing.Point(457, 20)
        Me.Lbl_Sub_Ordem_Laudo_Almox.Name = "Lbl_Sub_Ordem_Laudo_Almox"
        Me.Lbl_Sub_Ordem_Laudo_Almox.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Sub_Ordem_Laudo_Almox.TabIndex = 6
        Me.Lbl_Sub_Ordem_Laudo_Almox.Text = "Sub-Ordem:"
        Me.Lbl_Sub_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ordem_Laudo_Almox
        '
        Me.Lbl_Ordem_Laudo_Almox.AutoSize = True
        Me.Lbl_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ordem_Laudo_Almox.Location = New System.Drawing.Point(262, 20)
        Me.Lbl_Ordem_Laudo_Almox.Name = "Lbl_Ordem_Laudo_Almox"
        Me.Lbl_Ordem_Laudo_Almox.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Ordem_Laudo_Almox.TabIndex = 4
        Me.Lbl_Ordem_Laudo_Almox.Text = "Ordem:"
        Me.Lbl_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sub_Ordem_Laudo_Almox
        '
        Me.Txt_Sub_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sub_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sub_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Sub_Ordem_Laudo_Almox.Location = New System.Drawing.Point(535, 16)
        Me.Txt_Sub_Ordem_Laudo_Almox.MaxLength = 255
        Me.Txt_Sub_Ordem_Laudo_Almox.Name = "Txt_Sub_Ordem_Laudo_Almox"
        Me.Txt_Sub_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Sub_Ordem_Laudo_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Sub_Ordem_Laudo_Almox.TabIndex = 7
        Me.Txt_Sub_Ordem_Laudo_Almox.TabStop = False
        '
        'Txt_Tipo_Ordem_Laudo_Almox
        '
        Me.Txt_Tipo_Ordem_Laudo_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Tipo_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Tipo_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tipo_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Tipo_Ordem_Laudo_Almox.Location = New System.Drawing.Point(716, 16)
        Me.Txt_Tipo_Ordem_Laudo_Almox.MaxLength = 255
        Me.Txt_Tipo_Ordem_Laudo_Almox.Name = "Txt_Tipo_Ordem_Laudo_Almox"
        Me.Txt_Tipo_Ordem_Laudo_Almox.ReadOnly = True
    End Sub

End Class
