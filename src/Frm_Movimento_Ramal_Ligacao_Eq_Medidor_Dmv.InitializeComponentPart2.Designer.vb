Partial Class Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Lbl_Tipo_Unc_Movimento
        '
        Lbl_Tipo_Unc_Movimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Motivo_Movimento
        '
        Txt_Ds_Tipo_Motivo_Movimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Tipo_Motivo_Movimento.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(370, 16)
        Txt_Ds_Tipo_Motivo_Movimento.MaxLength = 255
        Txt_Ds_Tipo_Motivo_Movimento.Name = "Txt_Ds_Tipo_Motivo_Movimento"
        Txt_Ds_Tipo_Motivo_Movimento.ReadOnly = True
        Txt_Ds_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(560, 23)
        Txt_Ds_Tipo_Motivo_Movimento.TabIndex = 9
        Txt_Ds_Tipo_Motivo_Movimento.TabStop = False
        '
        'Txt_Id_Tipo_Motivo_Movimento
        '
        Txt_Id_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(52, 16)
        Txt_Id_Tipo_Motivo_Movimento.MaxLength = 20
        Txt_Id_Tipo_Motivo_Movimento.Name = "Txt_Id_Tipo_Motivo_Movimento"
        Txt_Id_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Tipo_Motivo_Movimento.TabIndex = 1
        Txt_Id_Tipo_Motivo_Movimento.Text = "0"
        Txt_Id_Tipo_Motivo_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Pat
        '
        Gbx_Pat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Gbx_Pat.Controls.Add(Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old)
        Gbx_Pat.Controls.Add(Lbl_Pat_Det_Old)
        Gbx_Pat.Controls.Add(Txt_Id_Pat_Det_Old)
        Gbx_Pat.Controls.Add(Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old)
        Gbx_Pat.Controls.Add(Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old)
        Gbx_Pat.Controls.Add(Txt_Pat_Det_Sub_Ordem_Bd_Vida_New)
        Gbx_Pat.Controls.Add(Lbl_Pat_Det_New)
        Gbx_Pat.Controls.Add(Txt_Id_Pat_Det_New)
        Gbx_Pat.Controls.Add(Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New)
        Gbx_Pat.Controls.Add(Txt_Pat_Det_Cod_Ordem_Bd_Vida_New)
        Gbx_Pat.Controls.Add(Txt_Dt_Termino)
        Gbx_Pat.Controls.Add(Txt_Dt_Inicio)
        Gbx_Pat.Controls.Add(Lbl_Id_Pat)
        Gbx_Pat.Controls.Add(Btn_Cadastro_Pat)
        Gbx_Pat.Controls.Add(Btn_Localiza_Pat)
        Gbx_Pat.Controls.Add(Txt_Id_Pat)
        Gbx_Pat.Controls.Add(Txt_Ds_Pat)
        Gbx_Pat.Controls.Add(Lbl_Dt_Termino)
        Gbx_Pat.Controls.Add(Lbl_Dt_Inicio)
        Gbx_Pat.Location = New System.Drawing.Point(6, 220)
        Gbx_Pat.Name = "Gbx_Pat"
        Gbx_Pat.Size = New System.Drawing.Size(936, 94)
        Gbx_Pat.TabIndex = 2
        Gbx_Pat.TabStop = False
        Gbx_Pat.Text = "Patrimônio"
        '
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old
        '
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.ForeColor = System.Drawing.SystemColors.WindowText
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(390, 66)
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.MaxLength = 255
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old"
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.ReadOnly = True
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(540, 23)
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabIndex = 18
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabStop = False
        '
        'Lbl_Pat_Det_Old
        '
        Lbl_Pat_Det_Old.AutoSize = True
        Lbl_Pat_Det_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Pat_Det_Old.Location = New System.Drawing.Point(6, 70)
        Lbl_Pat_Det_Old.Name = "Lbl_Pat_Det_Old"
        Lbl_Pat_Det_Old.Size = New System.Drawing.Size(33, 15)
        Lbl_Pat_Det_Old.TabIndex = 14
        Lbl_Pat_Det_Old.Text = "Vida:"
        Lbl_Pat_Det_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Pat_Det_Old
        '
        Txt_Id_Pat_Det_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Pat_Det_Old.ForeColor = System.Drawing.SystemColors.WindowText
        Txt_Id_Pat_Det_Old.Location = New System.Drawing.Point(73, 66)
        Txt_Id_Pat_Det_Old.MaxLength = 20
        Txt_Id_Pat_Det_Old.Name = "Txt_Id_Pat_Det_Old"
        Txt_Id_Pat_Det_Old.ReadOnly = True
        Txt_Id_Pat_Det_Old.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Pat_Det_Old.TabIndex = 15
        Txt_Id_Pat_Det_Old.TabStop = False
        Txt_Id_Pat_Det_Old.Text = "0"
        Txt_Id_Pat_Det_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old
        '
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.ForeColor = System.Drawing.SystemColors.WindowText
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(209, 66)
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.MaxLength = 10
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old"
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.ReadOnly = True
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(33, 23)
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabIndex = 16
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabStop = False
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old
        '
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.ForeColor = System.Drawing.SystemColors.WindowText
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(248, 66)
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.MaxLength = 255
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old"
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.ReadOnly = True
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(136, 23)
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabIndex = 17
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabStop = False
        '
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida_New
        '
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.ForeColor = System.Drawing.SystemColors.WindowText
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(390, 41)
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.MaxLength = 255
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida_New"
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.ReadOnly = True
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(540, 23)
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.TabIndex = 13
        Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.TabStop = False
        '
        'Lbl_Pat_Det_New
        '
        Lbl_Pat_Det_New.AutoSize = True
        Lbl_Pat_Det_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Pat_Det_New.Location = New System.Drawing.Point(6, 45)
        Lbl_Pat_Det_New.Name = "Lbl_Pat_Det_New"
        Lbl_Pat_Det_New.Size = New System.Drawing.Size(33, 15)
        Lbl_Pat_Det_New.TabIndex = 9
        Lbl_Pat_Det_New.Text = "Vida:"
        Lbl_Pat_Det_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Pat_Det_New
        '
        Txt_Id_Pat_Det_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Pat_Det_New.ForeColor = System.Drawing.SystemColors.WindowText
        Txt_Id_Pat_Det_New.Location = New System.Drawing.Point(73, 41)
        Txt_Id_Pat_Det_New.MaxLength = 20
        Txt_Id_Pat_Det_New.Name = "Txt_Id_Pat_Det_New"
        Txt_Id_Pat_Det_New.ReadOnly = True
        Txt_Id_Pat_Det_New.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Pat_Det_New.TabIndex = 10
        Txt_Id_Pat_Det_New.TabStop = False
        Txt_Id_Pat_Det_New.Text = "0"
        Txt_Id_Pat_Det_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New
        '
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.ForeColor = System.Drawing.SystemColors.WindowText
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(209, 41)
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.MaxLength = 2
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New"
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.ReadOnly = True
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(33, 23)
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TabIndex = 11
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TabStop = False
        Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida_New
        '
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.BackColor = System.Drawing.SystemColors.Control
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.ForeColor = System.Drawing.SystemColors.WindowText
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Location = New System.Drawing.Point(248, 41)
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.MaxLength = 255
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida_New"
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.ReadOnly = True
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Size = New System.Drawing.Size(136, 23)
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.TabIndex = 12
        Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.TabStop = False
        '
        'Txt_Dt_Termino
        '
        Txt_Dt_Termino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Dt_Termino.Location = New System.Drawing.Point(858, 16)
        Txt_Dt_Termino.MaxLength = 255
        Txt_Dt_Termino.Name = "Txt_Dt_Termino"
        Txt_Dt_Termino.ReadOnly = True
        Txt_Dt_Termino.Size = New System.Drawing.Size(72, 23)
        Txt_Dt_Termino.TabIndex = 8
        Txt_Dt_Termino.TabStop = False
        Txt_Dt_Termino.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Dt_Inicio
        '
        Txt_Dt_Inicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Dt_Inicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Dt_Inicio.Location = New System.Drawing.Point(761, 16)
        Txt_Dt_Inicio.MaxLength = 255
        Txt_Dt_Inicio.Name = "Txt_Dt_Inicio"
        Txt_Dt_Inicio.ReadOnly = True
        Txt_Dt_Inicio.Size = New System.Drawing.Size(72, 23)
        Txt_Dt_Inicio.TabIndex = 6
        Txt_Dt_Inicio.TabStop = False
        Txt_Dt_Inicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Id_Pat
        '
        Lbl_Id_Pat.AutoSize = True
        Lbl_Id_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Id_Pat.Location = New System.Drawing.Point(6, 20)
        Lbl_Id_Pat.Name = "Lbl_Id_Pat"
        Lbl_Id_Pat.Size = New System.Drawing.Size(49, 15)
        Lbl_Id_Pat.TabIndex = 0
        Lbl_Id_Pat.Text = "Código:"
        Lbl_Id_Pat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Pat
        '
        Txt_Id_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Pat.Location = New System.Drawing.Point(73, 16)
        Txt_Id_Pat.MaxLength = 20
        Txt_Id_Pat.Name = "Txt_Id_Pat"
        Txt_Id_Pat.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Pat.TabIndex = 1
        Txt_Id_Pat.Text = "0"
        Txt_Id_Pat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Pat
        '
        Txt_Ds_Pat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Pat.Location = New System.Drawing.Point(260, 16)
        Txt_Ds_Pat.MaxLength = 255
        Txt_Ds_Pat.Name = "Txt_Ds_Pat"
        Txt_Ds_Pat.ReadOnly = True
        Txt_Ds_Pat.Size = New System.Drawing.Size(474, 23)
        Txt_Ds_Pat.TabIndex = 4
        Txt_Ds_Pat.TabStop = False
        '
        'Lbl_Dt_Termino
        '
        Lbl_Dt_Termino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Dt_Termino.AutoSize = True
        Lbl_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Dt_Termino.Location = New System.Drawing.Point(833, 20)
        Lbl_Dt_Termino.Name = "Lbl_Dt_Termino"
        Lbl_Dt_Termino.Size = New System.Drawing.Size(25, 15)
        Lbl_Dt_Termino.TabIndex = 7
        Lbl_Dt_Termino.Text = "Até"
        Lbl_Dt_Termino.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Inicio
        '
        Lbl_Dt_Inicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Dt_Inicio.AutoSize = True
        Lbl_Dt_Inicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Dt_Inicio.Location = New System.Drawing.Point(740, 20)
        Lbl_Dt_Inicio.Name = "Lbl_Dt_Inicio"
        Lbl_Dt_Inicio.Size = New System.Drawing.Size(21, 15)
        Lbl_Dt_Inicio.TabIndex = 5
        Lbl_Dt_Inicio.Text = "De"
        Lbl_Dt_Inicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Os_Comercial
        '
        Gbx_Os_Comercial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Gbx_Os_Comercial.Controls.Add(Chk_Eq_Medidor)
        Gbx_Os_Comercial.Controls.Add(Chk_Ramal_Ligacao)
        Gbx_Os_Comercial.Controls.Add(Txt_Class_Comercial_Sub)
        Gbx_Os_Comercial.Controls.Add(Txt_Sequencia_Sub_Os)
        Gbx_Os_Comercial.Controls.Add(Lbl_Sequencia_Os)
        Gbx_Os_Comercial.Controls.Add(Txt_Class_Comercial)
        Gbx_Os_Comercial.Controls.Add(Txt_Sequencia_Os)
        Gbx_Os_Comercial.Controls.Add(Txt_Id_Sub_Os_Comercial)
        Gbx_Os_Comercial.Controls.Add(Txt_Id_Os_Comercial)
        Gbx_Os_Comercial.Location = New System.Drawing.Point(6, 150)
        Gbx_Os_Comercial.Name = "Gbx_Os_Comercial"
        Gbx_Os_Comercial.Size = New System.Drawing.Size(936, 70)
        Gbx_Os_Comercial.TabIndex = 1
        Gbx_Os_Comercial.TabStop = False
        Gbx_Os_Comercial.Text = "O.S. - Comercial"
        '
        'Chk_Eq_Medidor
        '
        Chk_Eq_Medidor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Chk_Eq_Medidor.AutoSize = True
        Chk_Eq_Medidor.Checked = True
        Chk_Eq_Medidor.CheckState = System.Windows.Forms.CheckState.Checked
        Chk_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Chk_Eq_Medidor.Location = New System.Drawing.Point(826, 43)
        Chk_Eq_Medidor.Name = "Chk_Eq_Medidor"
        Chk_Eq_Medidor.Size = New System.Drawing.Size(73, 19)
        Chk_Eq_Medidor.TabIndex = 8
        Chk_Eq_Medidor.Text = "Medidor"
        Chk_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Chk_Ramal_Ligacao
        '
        Chk_Ramal_Ligacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Chk_Ramal_Ligacao.AutoSize = True
        Chk_Ramal_Ligacao.Checked = True
        Chk_Ramal_Ligacao.CheckState = System.Windows.Forms.CheckState.Checked
        Chk_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Chk_Ramal_Ligacao.Location = New System.Drawing.Point(826, 16)
        Chk_Ramal_Ligacao.Name = "Chk_Ramal_Ligacao"
        Chk_Ramal_Ligacao.Size = New System.Drawing.Size(104, 19)
        Chk_Ramal_Ligacao.TabIndex = 7
        Chk_Ramal_Ligacao.Text = "Ramal Ligação"
        Chk_Ramal_Ligacao.UseVisualStyleBackColor = True
        '
        'Txt_Class_Comercial_Sub
        '
        Txt_Class_Comercial_Sub.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Class_Comercial_Sub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Class_Comercial_Sub.Location = New System.Drawing.Point(209, 41)
        Txt_Class_Comercial_Sub.MaxLength = 255
        Txt_Class_Comercial_Sub.Name = "Txt_Class_Comercial_Sub"
        Txt_Class_Comercial_Sub.ReadOnly = True
        Txt_Class_Comercial_Sub.Size = New System.Drawing.Size(540, 23)
        Txt_Class_Comercial_Sub.TabIndex = 6
        Txt_Class_Comercial_Sub.TabStop = False
        '
        'Txt_Sequencia_Sub_Os
        '
        Txt_Sequencia_Sub_Os.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sequencia_Sub_Os.Location = New System.Drawing.Point(73, 41)
        Txt_Sequencia_Sub_Os.MaxLength = 20
        Txt_Sequencia_Sub_Os.Name = "Txt_Sequencia_Sub_Os"
        Txt_Sequencia_Sub_Os.ReadOnly = True
        Txt_Sequencia_Sub_Os.Size = New System.Drawing.Size(130, 23)
        Txt_Sequencia_Sub_Os.TabIndex = 5
        Txt_Sequencia_Sub_Os.TabStop = False
        Txt_Sequencia_Sub_Os.Text = "0"
        Txt_Sequencia_Sub_Os.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Sequencia_Os
        '
        Lbl_Sequencia_Os.AutoSize = True
        Lbl_Sequencia_Os.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Sequencia_Os.Location = New System.Drawing.Point(6, 20)
        Lbl_Sequencia_Os.Name = "Lbl_Sequencia_Os"
        Lbl_Sequencia_Os.Size = New System.Drawing.Size(49, 15)
        Lbl_Sequencia_Os.TabIndex = 0
        Lbl_Sequencia_Os.Text = "Código:"
        Lbl_Sequencia_Os.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Class_Comercial
        '
        Txt_Class_Comercial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Class_Comercial.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Class_Comercial.Location = New System.Drawing.Point(341, 16)
        Txt_Class_Comercial.MaxLength = 255
        Txt_Class_Comercial.Name = "Txt_Class_Comercial"
        Txt_Class_Comercial.ReadOnly = True
        Txt_Class_Comercial.Size = New System.Drawing.Size(408, 23)
        Txt_Class_Comercial.TabIndex = 4
        Txt_Class_Comercial.TabStop = False
        '
        'Txt_Sequencia_Os
        '
        Txt_Sequencia_Os.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sequencia_Os.Location = New System.Drawing.Point(73, 16)
        Txt_Sequencia_Os.MaxLength = 20
        Txt_Sequencia_Os.Name = "Txt_Sequencia_Os"
        Txt_Sequencia_Os.ReadOnly = True
        Txt_Sequencia_Os.Size = New System.Drawing.Size(130, 23)
        Txt_Sequencia_Os.TabIndex = 1
        Txt_Sequencia_Os.TabStop = False
        Txt_Sequencia_Os.Text = "0"
        Txt_Sequencia_Os.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Sub_Os_Comercial
        '
        Txt_Id_Sub_Os_Comercial.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Sub_Os_Comercial.Location = New System.Drawing.Point(309, 16)
        Txt_Id_Sub_Os_Comercial.MaxLength = 20
        Txt_Id_Sub_Os_Comercial.Name = "Txt_Id_Sub_Os_Comercial"
        Txt_Id_Sub_Os_Comercial.ReadOnly = True
        Txt_Id_Sub_Os_Comercial.Size = New System.Drawing.Size(26, 23)
        Txt_Id_Sub_Os_Comercial.TabIndex = 3
        Txt_Id_Sub_Os_Comercial.TabStop = False
        Txt_Id_Sub_Os_Comercial.Text = "0"
        Txt_Id_Sub_Os_Comercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Os_Comercial
        '
        Txt_Id_Os_Comercial.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Os_Comercial.Location = New System.Drawing.Point(208, 16)
        Txt_Id_Os_Comercial.MaxLength = 20
        Txt_Id_Os_Comercial.Name = "Txt_Id_Os_Comercial"
        Txt_Id_Os_Comercial.ReadOnly = True
        Txt_Id_Os_Comercial.Size = New System.Drawing.Size(95, 23)
        Txt_Id_Os_Comercial.TabIndex = 2
        Txt_Id_Os_Comercial.TabStop = False
        Txt_Id_Os_Comercial.Text = "0"
        Txt_Id_Os_Comercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Un_Consumidor
        '
        Gbx_Un_Consumidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Gbx_Un_Consumidor.Controls.Add(Txt_Dt_Desativacao)
        Gbx_Un_Consumidor.Controls.Add(Lbl_Dt_Desativacao)
        Gbx_Un_Consumidor.Controls.Add(Txt_Dt_Desligamento)
        Gbx_Un_Consumidor.Controls.Add(Lbl_Dt_Desligamento)
        Gbx_Un_Consumidor.Controls.Add(Txt_Dt_Conexao)
        Gbx_Un_Consumidor.Controls.Add(Lbl_Dt_Conexao)
        Gbx_Un_Consumidor.Controls.Add(Txt_Id_Situacao_Un_Consumidor)
        Gbx_Un_Consumidor.Controls.Add(Lbl_Posicao_Un_Consumidor)
        Gbx_Un_Consumidor.Controls.Add(Txt_Id_Posicao_Un_Consumidor)
        Gbx_Un_Consumidor.Controls.Add(Txt_Sg_Posicao_Un_Consumidor)
        Gbx_Un_Consumidor.Controls.Add(Txt_Ds_Posicao_Un_Consumidor)
        Gbx_Un_Consumidor.Controls.Add(Lbl_Situacao_Un_Consumidor)
        Gbx_Un_Consumidor.Controls.Add(Txt_Sg_Situacao_Un_Consumidor)
        Gbx_Un_Consumidor.Controls.Add(Txt_Ds_Situacao_Un_Consumidor)
        Gbx_Un_Consumidor.Controls.Add(Txt_Conta)
        Gbx_Un_Consumidor.Controls.Add(Txt_Livro)
        Gbx_Un_Consumidor.Controls.Add(Txt_Zona)
        Gbx_Un_Consumidor.Controls.Add(Lbl_Zona)
        Gbx_Un_Consumidor.Controls.Add(Txt_Sg_Tipo_Padrao_Medicao)
        Gbx_Un_Consumidor.Controls.Add(Lbl_Tipo_Padrao_Medicao)
        Gbx_Un_Consumidor.Controls.Add(Txt_Ds_Tipo_Padrao_Medicao)
        Gbx_Un_Consumidor.Controls.Add(Txt_Id_Tipo_Padrao_Medicao)
        Gbx_Un_Consumidor.Controls.Add(Lbl_Regiao)
        Gbx_Un_Consumidor.Controls.Add(Txt_Id_Regiao)
        Gbx_Un_Consumidor.Controls.Add(Txt_Sg_Regiao)
        Gbx_Un_Consumidor.Controls.Add(Txt_Ds_Regiao)
        Gbx_Un_Consumidor.Controls.Add(Txt_Ds_Un_Consumidor)
        Gbx_Un_Consumidor.Controls.Add(Lbl_Dt_Movimento)
        Gbx_Un_Consumidor.Controls.Add(Lbl_Ds_Un_Consumidor)
        Gbx_Un_Consumidor.Controls.Add(Txt_Id_Un_Consumidor)
        Gbx_Un_Consumidor.Controls.Add(Dtp_Dt_Movimento)
        Gbx_Un_Consumidor.Controls.Add(Lbl_Id_Un_Consumidor)
        Gbx_Un_Consumidor.Location = New System.Drawing.Point(6, 6)
        Gbx_Un_Consumidor.Name = "Gbx_Un_Consumidor"
        Gbx_Un_Consumidor.Size = New System.Drawing.Size(936, 144)
        Gbx_Un_Consumidor.TabIndex = 0
        Gbx_Un_Consumidor.TabStop = False
        Gbx_Un_Consumidor.Text = "Unidade Consumidora"
        '
        'Txt_Conta
        '
        Txt_Conta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Conta.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Conta.Location = New System.Drawing.Point(881, 41)
        Txt_Conta.MaxLength = 6
        Txt_Conta.Name = "Txt_Conta"
        Txt_Conta.ReadOnly = True
        Txt_Conta.Size = New System.Drawing.Size(49, 23)
        Txt_Conta.TabIndex = 13
        Txt_Conta.TabStop = False
        Txt_Conta.Text = "000000"
        Txt_Conta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Livro
        '
        Txt_Livro.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Livro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Livro.Location = New System.Drawing.Point(839, 41)
        Txt_Livro.MaxLength = 2
        Txt_Livro.Name = "Txt_Livro"
        Txt_Livro.ReadOnly = True
        Txt_Livro.Size = New System.Drawing.Size(41, 23)
        Txt_Livro.TabIndex = 12
        Txt_Livro.TabStop = False
        Txt_Livro.Text = "00"
        Txt_Livro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Zona
        '
        Txt_Zona.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Zona.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Zona.Location = New System.Drawing.Point(797, 41)
        Txt_Zona.MaxLength = 3
        Txt_Zona.Name = "Txt_Zona"
        Txt_Zona.ReadOnly = True
        Txt_Zona.Size = New System.Drawing.Size(41, 23)
        Txt_Zona.TabIndex = 11
        Txt_Zona.TabStop = False
        Txt_Zona.Text = "000"
        Txt_Zona.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Zona
        '
        Lbl_Zona.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Zona.AutoSize = True
        Lbl_Zona.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Zona.Location = New System.Drawing.Point(766, 45)
        Lbl_Zona.Name = "Lbl_Zona"
        Lbl_Zona.Size = New System.Drawing.Size(31, 15)
        Lbl_Zona.TabIndex = 10
        Lbl_Zona.Text = "ZLC:"
        Lbl_Zona.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Tipo_Padrao_Medicao
        '
        Txt_Sg_Tipo_Padrao_Medicao.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(421, 16)
        Txt_Sg_Tipo_Padrao_Medicao.MaxLength = 2
        Txt_Sg_Tipo_Padrao_Medicao.Name = "Txt_Sg_Tipo_Padrao_Medicao"
        Txt_Sg_Tipo_Padrao_Medicao.ReadOnly = True
        Txt_Sg_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(43, 23)
        Txt_Sg_Tipo_Padrao_Medicao.TabIndex = 4
        Txt_Sg_Tipo_Padrao_Medicao.TabStop = False
        Txt_Sg_Tipo_Padrao_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Padrao_Medicao
        '
        Lbl_Tipo_Padrao_Medicao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Tipo_Padrao_Medicao.AutoSize = True
        Lbl_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(206, 20)
        Lbl_Tipo_Padrao_Medicao.Name = "Lbl_Tipo_Padrao_Medicao"
        Lbl_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(73, 15)
        Lbl_Tipo_Padrao_Medicao.TabIndex = 2
        Lbl_Tipo_Padrao_Medicao.Text = "Tipo Padrão:"
        Lbl_Tipo_Padrao_Medicao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Padrao_Medicao
        '
        Txt_Ds_Tipo_Padrao_Medicao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Tipo_Padrao_Medicao.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(470, 16)
        Txt_Ds_Tipo_Padrao_Medicao.MaxLength = 255
        Txt_Ds_Tipo_Padrao_Medicao.Name = "Txt_Ds_Tipo_Padrao_Medicao"
        Txt_Ds_Tipo_Padrao_Medicao.ReadOnly = True
        Txt_Ds_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(290, 23)
        Txt_Ds_Tipo_Padrao_Medicao.TabIndex = 5
        Txt_Ds_Tipo_Padrao_Medicao.TabStop = False
        '
        'Txt_Id_Tipo_Padrao_Medicao
        '
        Txt_Id_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(285, 16)
        Txt_Id_Tipo_Padrao_Medicao.MaxLength = 20
        Txt_Id_Tipo_Padrao_Medicao.Name = "Txt_Id_Tipo_Padrao_Medicao"
        Txt_Id_Tipo_Padrao_Medicao.ReadOnly = True
        Txt_Id_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Tipo_Padrao_Medicao.TabIndex = 3
        Txt_Id_Tipo_Padrao_Medicao.TabStop = False
        Txt_Id_Tipo_Padrao_Medicao.Text = "0"
        Txt_Id_Tipo_Padrao_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Regiao
        '
        Lbl_Regiao.AutoSize = True
        Lbl_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Regiao.Location = New System.Drawing.Point(6, 70)
        Lbl_Regiao.Name = "Lbl_Regiao"
        Lbl_Regiao.Size = New System.Drawing.Size(46, 15)
        Lbl_Regiao.TabIndex = 14
        Lbl_Regiao.Text = "Região:"
        Lbl_Regiao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Regiao
        '
        Txt_Id_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Regiao.Location = New System.Drawing.Point(73, 66)
        Txt_Id_Regiao.MaxLength = 20
        Txt_Id_Regiao.Name = "Txt_Id_Regiao"
        Txt_Id_Regiao.ReadOnly = True
        Txt_Id_Regiao.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Regiao.TabIndex = 15
        Txt_Id_Regiao.TabStop = False
        Txt_Id_Regiao.Text = "0"
        Txt_Id_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Regiao
        '
        Txt_Sg_Regiao.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Regiao.Location = New System.Drawing.Point(209, 66)
        Txt_Sg_Regiao.MaxLength = 2
        Txt_Sg_Regiao.Name = "Txt_Sg_Regiao"
        Txt_Sg_Regiao.ReadOnly = True
        Txt_Sg_Regiao.Size = New System.Drawing.Size(43, 23)
        Txt_Sg_Regiao.TabIndex = 16
        Txt_Sg_Regiao.TabStop = False
        Txt_Sg_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Regiao
        '
        Txt_Ds_Regiao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Regiao.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Regiao.Location = New System.Drawing.Point(258, 66)
        Txt_Ds_Regiao.MaxLength = 255
        Txt_Ds_Regiao.Name = "Txt_Ds_Regiao"
        Txt_Ds_Regiao.ReadOnly = True
        Txt_Ds_Regiao.Size = New System.Drawing.Size(502, 23)
        Txt_Ds_Regiao.TabIndex = 17
        Txt_Ds_Regiao.TabStop = False
        '
        'Txt_Ds_Un_Consumidor
        '
        Txt_Ds_Un_Consumidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Un_Consumidor.Location = New System.Drawing.Point(73, 41)
        Txt_Ds_Un_Consumidor.MaxLength = 255
        Txt_Ds_Un_Consumidor.Name = "Txt_Ds_Un_Consumidor"
        Txt_Ds_Un_Consumidor.ReadOnly = True
        Txt_Ds_Un_Consumidor.Size = New System.Drawing.Size(687, 23)
        Txt_Ds_Un_Consumidor.TabIndex = 9
        Txt_Ds_Un_Consumidor.TabStop = False
        '
        'Lbl_Dt_Movimento
        '
        Lbl_Dt_Movimento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Dt_Movimento.AutoSize = True
        Lbl_Dt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Dt_Movimento.Location = New System.Drawing.Point(766, 20)
        Lbl_Dt_Movimento.Name = "Lbl_Dt_Movimento"
        Lbl_Dt_Movimento.Size = New System.Drawing.Size(48, 15)
        Lbl_Dt_Movimento.TabIndex = 6
        Lbl_Dt_Movimento.Text = "Movto.:"
        Lbl_Dt_Movimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ds_Un_Consumidor
        '
        Lbl_Ds_Un_Consumidor.AutoSize = True
        Lbl_Ds_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Ds_Un_Consumidor.Location = New System.Drawing.Point(6, 45)
        Lbl_Ds_Un_Consumidor.Name = "Lbl_Ds_Un_Consumidor"
        Lbl_Ds_Un_Consumidor.Size = New System.Drawing.Size(61, 15)
        Lbl_Ds_Un_Consumidor.TabIndex = 8
        Lbl_Ds_Un_Consumidor.Text = "Descrição:"
        Lbl_Ds_Un_Consumidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Un_Consumidor
        '
        Txt_Id_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Un_Consumidor.Location = New System.Drawing.Point(73, 16)
        Txt_Id_Un_Consumidor.MaxLength = 20
        Txt_Id_Un_Consumidor.Name = "Txt_Id_Un_Consumidor"
        Txt_Id_Un_Consumidor.ReadOnly = True
        Txt_Id_Un_Consumidor.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Un_Consumidor.TabIndex = 1
        Txt_Id_Un_Consumidor.TabStop = False
        Txt_Id_Un_Consumidor.Text = "0"
        Txt_Id_Un_Consumidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Dtp_Dt_Movimento
        '
        Dtp_Dt_Movimento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dtp_Dt_Movimento.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Dtp_Dt_Movimento.Location = New System.Drawing.Point(835, 16)
        Dtp_Dt_Movimento.Name = "Dtp_Dt_Movimento"
        Dtp_Dt_Movimento.Size = New System.Drawing.Size(95, 23)
        Dtp_Dt_Movimento.TabIndex = 7
        '
        'Lbl_Id_Un_Consumidor
        '
        Lbl_Id_Un_Consumidor.AutoSize = True
        Lbl_Id_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Id_Un_Consumidor.Location = New System.Drawing.Point(6, 20)
        Lbl_Id_Un_Consumidor.Name = "Lbl_Id_Un_Consumidor"
        Lbl_Id_Un_Consumidor.Size = New System.Drawing.Size(49, 15)
        Lbl_Id_Un_Consumidor.TabIndex = 0
        Lbl_Id_Un_Consumidor.Text = "Código:"
        Lbl_Id_Un_Consumidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados_Tpg_Ramal_Ligacao
        '
        Tcl_Dados_Tpg_Ramal_Ligacao.BackColor = System.Drawing.SystemColors.Control
        Tcl_Dados_Tpg_Ramal_Ligacao.Controls.Add(Tcl_Ramal_Ligacao)
        Tcl_Dados_Tpg_Ramal_Ligacao.Location = New System.Drawing.Point(4, 24)
        Tcl_Dados_Tpg_Ramal_Ligacao.Name = "Tcl_Dados_Tpg_Ramal_Ligacao"
        Tcl_Dados_Tpg_Ramal_Ligacao.Padding = New System.Windows.Forms.Padding(3)
        Tcl_Dados_Tpg_Ramal_Ligacao.Size = New System.Drawing.Size(948, 493)
        Tcl_Dados_Tpg_Ramal_Ligacao.TabIndex = 1
        Tcl_Dados_Tpg_Ramal_Ligacao.Text = "Ramal Ligação"
        '
        'Tcl_Ramal_Ligacao
        '
        Tcl_Ramal_Ligacao.Controls.Add(Tcl_Ramal_Ligacao_Tpg_Dados)
        Tcl_Ramal_Ligacao.Controls.Add(Tcl_Ramal_Ligacao_Tpg_Laudo_Almoxarifado)
        Tcl_Ramal_Ligacao.Controls.Add(Tcl_Ramal_Ligacao_Tpg_Saida_Almoxarifado)
        Tcl_Ramal_Ligacao.Dock = System.Windows.Forms.DockStyle.Fill
        Tcl_Ramal_Ligacao.Location = New System.Drawing.Point(3, 3)
        Tcl_Ramal_Ligacao.Name = "Tcl_Ramal_Ligacao"
        Tcl_Ramal_Ligacao.SelectedIndex = 0
        Tcl_Ramal_Ligacao.Size = New System.Drawing.Size(942, 487)
        Tcl_Ramal_Ligacao.TabIndex = 0
        '
        'Tcl_Ramal_Ligacao_Tpg_Dados
        '
        Tcl_Ramal_Ligacao_Tpg_Dados.BackColor = System.Drawing.SystemColors.Control
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Ramal_Ligacao_Dt_Instalacao)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Lbl_Ramal_Ligacao_Dt_Instalacao)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Ramal_Ligacao_Dt_Retirado)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Lbl_Ramal_Ligacao_Dt_Retirado)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Chk_Sucata_Ramal_Ligacao)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Ds_Proprietario)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Id_Proprietario)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Sg_Proprietario)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Lbl_Proprietario)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Btn_Cadastro_Ramal_Ligacao)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Btn_Localiza_Ramal_Ligacao)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Id_Ramal_Ligacao)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Id_Situacao_Ramal_Ligacao)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Lbl_Qtd_Uc)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Sg_Situacao_Ramal_Ligacao)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Lbl_Vl_Total_Comprimento)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Lbl_Situacao_Ramal_Ligacao)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Lbl_Vl_Total_Kg_Fase)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Ds_Situacao_Ramal_Ligacao)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Lbl_Vl_Total_Kg_Neutro)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Lbl_Material_Almox_Fase)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Id_Material_Almox_Fase)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Lbl_Id_Ramal_Ligacao)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Lbl_Material_Almox_Neutro)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Qt_Fases)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Lbl_Segmento_Condutor)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Lbl_Qt_Fases)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Lbl_Ds_Ramal_Ligacao)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Qtd_Uc)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Id_Material_Almox_Neutro)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Qt_Fios)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Ds_Ramal_Ligacao)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Lbl_Qt_Fios)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Id_Segmento_Condutor)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Vl_Total_Kg_Neutro)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Ds_Material_Almox_Neutro)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Lbl_Vl_Comprimento)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Sg_Ramal_Ligacao)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Vl_Comprimento)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Ds_Material_Almox_Fase)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Vl_Total_Kg_Fase)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Vl_Total_Comprimento)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Ds_Segmento_Condutor)
        Tcl_Ramal_Ligacao_Tpg_Dados.Controls.Add(Txt_Sg_Segmento_Condutor)
        Tcl_Ramal_Ligacao_Tpg_Dados.Location = New System.Drawing.Point(4, 24)
        Tcl_Ramal_Ligacao_Tpg_Dados.Name = "Tcl_Ramal_Ligacao_Tpg_Dados"
        Tcl_Ramal_Ligacao_Tpg_Dados.Padding = New System.Windows.Forms.Padding(3)
        Tcl_Ramal_Ligacao_Tpg_Dados.Size = New System.Drawing.Size(934, 459)
        Tcl_Ramal_Ligacao_Tpg_Dados.TabIndex = 0
        Tcl_Ramal_Ligacao_Tpg_Dados.Text = "Dados"
        '
        'Txt_Ramal_Ligacao_Dt_Instalacao
        '
        Txt_Ramal_Ligacao_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ramal_Ligacao_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ramal_Ligacao_Dt_Instalacao.Location = New System.Drawing.Point(856, 33)
        Txt_Ramal_Ligacao_Dt_Instalacao.MaxLength = 255
        Txt_Ramal_Ligacao_Dt_Instalacao.Name = "Txt_Ramal_Ligacao_Dt_Instalacao"
        Txt_Ramal_Ligacao_Dt_Instalacao.ReadOnly = True
        Txt_Ramal_Ligacao_Dt_Instalacao.Size = New System.Drawing.Size(72, 23)
        Txt_Ramal_Ligacao_Dt_Instalacao.TabIndex = 10
        Txt_Ramal_Ligacao_Dt_Instalacao.TabStop = False
        Txt_Ramal_Ligacao_Dt_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ramal_Ligacao_Dt_Instalacao
        '
        Lbl_Ramal_Ligacao_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Ramal_Ligacao_Dt_Instalacao.AutoSize = True
        Lbl_Ramal_Ligacao_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Ramal_Ligacao_Dt_Instalacao.Location = New System.Drawing.Point(769, 37)
        Lbl_Ramal_Ligacao_Dt_Instalacao.Name = "Lbl_Ramal_Ligacao_Dt_Instalacao"
        Lbl_Ramal_Ligacao_Dt_Instalacao.Size = New System.Drawing.Size(81, 15)
        Lbl_Ramal_Ligacao_Dt_Instalacao.TabIndex = 9
        Lbl_Ramal_Ligacao_Dt_Instalacao.Text = "Últ.Instalação:"
        Lbl_Ramal_Ligacao_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ramal_Ligacao_Dt_Retirado
        '
        Txt_Ramal_Ligacao_Dt_Retirado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ramal_Ligacao_Dt_Retirado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ramal_Ligacao_Dt_Retirado.Location = New System.Drawing.Point(856, 4)
        Txt_Ramal_Ligacao_Dt_Retirado.MaxLength = 255
        Txt_Ramal_Ligacao_Dt_Retirado.Name = "Txt_Ramal_Ligacao_Dt_Retirado"
        Txt_Ramal_Ligacao_Dt_Retirado.ReadOnly = True
        Txt_Ramal_Ligacao_Dt_Retirado.Size = New System.Drawing.Size(72, 23)
        Txt_Ramal_Ligacao_Dt_Retirado.TabIndex = 6
        Txt_Ramal_Ligacao_Dt_Retirado.TabStop = False
        Txt_Ramal_Ligacao_Dt_Retirado.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ramal_Ligacao_Dt_Retirado
        '
        Lbl_Ramal_Ligacao_Dt_Retirado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Ramal_Ligacao_Dt_Retirado.AutoSize = True
        Lbl_Ramal_Ligacao_Dt_Retirado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Ramal_Ligacao_Dt_Retirado.Location = New System.Drawing.Point(779, 8)
    End Sub
End Class
