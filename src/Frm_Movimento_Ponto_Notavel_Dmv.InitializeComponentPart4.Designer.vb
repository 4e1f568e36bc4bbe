Partial Class Frm_Movimento_Ponto_Notavel_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Txt_Sg_Tipo_Pnt_Causas.TabIndex = 8
        Txt_Sg_Tipo_Pnt_Causas.TabStop = False
        Txt_Sg_Tipo_Pnt_Causas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Pnt_Causas
        '
        Lbl_Tipo_Pnt_Causas.AutoSize = True
        Lbl_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Pnt_Causas.Location = New System.Drawing.Point(6, 20)
        Lbl_Tipo_Pnt_Causas.Name = "Lbl_Tipo_Pnt_Causas"
        Lbl_Tipo_Pnt_Causas.Size = New System.Drawing.Size(33, 15)
        Lbl_Tipo_Pnt_Causas.TabIndex = 0
        Lbl_Tipo_Pnt_Causas.Text = "Tipo:"
        Lbl_Tipo_Pnt_Causas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Pnt_Causas
        '
        Txt_Ds_Tipo_Pnt_Causas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Tipo_Pnt_Causas.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Pnt_Causas.Location = New System.Drawing.Point(379, 16)
        Txt_Ds_Tipo_Pnt_Causas.MaxLength = 255
        Txt_Ds_Tipo_Pnt_Causas.Name = "Txt_Ds_Tipo_Pnt_Causas"
        Txt_Ds_Tipo_Pnt_Causas.ReadOnly = True
        Txt_Ds_Tipo_Pnt_Causas.Size = New System.Drawing.Size(451, 23)
        Txt_Ds_Tipo_Pnt_Causas.TabIndex = 9
        Txt_Ds_Tipo_Pnt_Causas.TabStop = False
        '
        'Txt_Id_Tipo_Pnt_Causas
        '
        Txt_Id_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Pnt_Causas.Location = New System.Drawing.Point(73, 16)
        Txt_Id_Tipo_Pnt_Causas.MaxLength = 20
        Txt_Id_Tipo_Pnt_Causas.Name = "Txt_Id_Tipo_Pnt_Causas"
        Txt_Id_Tipo_Pnt_Causas.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Tipo_Pnt_Causas.TabIndex = 1
        Txt_Id_Tipo_Pnt_Causas.Text = "0"
        Txt_Id_Tipo_Pnt_Causas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Observacao
        '
        Lbl_Observacao.AutoSize = True
        Lbl_Observacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Observacao.Location = New System.Drawing.Point(6, 45)
        Lbl_Observacao.Name = "Lbl_Observacao"
        Lbl_Observacao.Size = New System.Drawing.Size(34, 15)
        Lbl_Observacao.TabIndex = 10
        Lbl_Observacao.Text = "Obs.:"
        Lbl_Observacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Observacao
        '
        Txt_Observacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Observacao.Location = New System.Drawing.Point(73, 41)
        Txt_Observacao.MaxLength = 255
        Txt_Observacao.Multiline = True
        Txt_Observacao.Name = "Txt_Observacao"
        Txt_Observacao.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Txt_Observacao.Size = New System.Drawing.Size(833, 30)
        Txt_Observacao.TabIndex = 11
        '
        'Gbx_Os_Comercial
        '
        Gbx_Os_Comercial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Gbx_Os_Comercial.Controls.Add(Lbl_Sequencia_Os)
        Gbx_Os_Comercial.Controls.Add(Txt_Class_Comercial)
        Gbx_Os_Comercial.Controls.Add(Txt_Sequencia_Os)
        Gbx_Os_Comercial.Controls.Add(Txt_Id_Sub_Os_Comercial)
        Gbx_Os_Comercial.Controls.Add(Txt_Id_Os_Comercial)
        Gbx_Os_Comercial.Location = New System.Drawing.Point(6, 47)
        Gbx_Os_Comercial.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Gbx_Os_Comercial.MinimumSize = New System.Drawing.Size(912, 44)
        Gbx_Os_Comercial.Name = "Gbx_Os_Comercial"
        Gbx_Os_Comercial.Size = New System.Drawing.Size(912, 44)
        Gbx_Os_Comercial.TabIndex = 1
        Gbx_Os_Comercial.TabStop = False
        Gbx_Os_Comercial.Text = "O.S. - Comercial"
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
        Txt_Class_Comercial.Location = New System.Drawing.Point(324, 16)
        Txt_Class_Comercial.MaxLength = 255
        Txt_Class_Comercial.Name = "Txt_Class_Comercial"
        Txt_Class_Comercial.ReadOnly = True
        Txt_Class_Comercial.Size = New System.Drawing.Size(582, 23)
        Txt_Class_Comercial.TabIndex = 4
        Txt_Class_Comercial.TabStop = False
        '
        'Txt_Sequencia_Os
        '
        Txt_Sequencia_Os.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sequencia_Os.Location = New System.Drawing.Point(73, 16)
        Txt_Sequencia_Os.MaxLength = 20
        Txt_Sequencia_Os.Name = "Txt_Sequencia_Os"
        Txt_Sequencia_Os.Size = New System.Drawing.Size(130, 23)
        Txt_Sequencia_Os.TabIndex = 1
        Txt_Sequencia_Os.Text = "0"
        Txt_Sequencia_Os.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Sub_Os_Comercial
        '
        Txt_Id_Sub_Os_Comercial.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Sub_Os_Comercial.Location = New System.Drawing.Point(299, 16)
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
        Txt_Id_Os_Comercial.Location = New System.Drawing.Point(205, 16)
        Txt_Id_Os_Comercial.MaxLength = 20
        Txt_Id_Os_Comercial.Name = "Txt_Id_Os_Comercial"
        Txt_Id_Os_Comercial.ReadOnly = True
        Txt_Id_Os_Comercial.Size = New System.Drawing.Size(95, 23)
        Txt_Id_Os_Comercial.TabIndex = 2
        Txt_Id_Os_Comercial.TabStop = False
        Txt_Id_Os_Comercial.Text = "0"
        Txt_Id_Os_Comercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Tipo_Pnt_Movimento
        '
        Gbx_Tipo_Pnt_Movimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Gbx_Tipo_Pnt_Movimento.Controls.Add(Btn_Reg_Ult_Tipo_Pnt_Movimento)
        Gbx_Tipo_Pnt_Movimento.Controls.Add(Btn_Reg_Pri_Tipo_Pnt_Movimento)
        Gbx_Tipo_Pnt_Movimento.Controls.Add(Btn_Reg_Prox_Tipo_Pnt_Movimento)
        Gbx_Tipo_Pnt_Movimento.Controls.Add(Btn_Reg_Ant_Tipo_Pnt_Movimento)
        Gbx_Tipo_Pnt_Movimento.Controls.Add(Btn_Cadastro_Tipo_Pnt_Movimento)
        Gbx_Tipo_Pnt_Movimento.Controls.Add(Txt_Sg_Tipo_Pnt_Movimento)
        Gbx_Tipo_Pnt_Movimento.Controls.Add(Lbl_Tipo_Pnt_Movimento)
        Gbx_Tipo_Pnt_Movimento.Controls.Add(Txt_Ds_Tipo_Pnt_Movimento)
        Gbx_Tipo_Pnt_Movimento.Controls.Add(Btn_Localiza_Tipo_Pnt_Movimento)
        Gbx_Tipo_Pnt_Movimento.Controls.Add(Txt_Id_Tipo_Pnt_Movimento)
        Gbx_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(6, 3)
        Gbx_Tipo_Pnt_Movimento.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Gbx_Tipo_Pnt_Movimento.MinimumSize = New System.Drawing.Size(912, 44)
        Gbx_Tipo_Pnt_Movimento.Name = "Gbx_Tipo_Pnt_Movimento"
        Gbx_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(912, 44)
        Gbx_Tipo_Pnt_Movimento.TabIndex = 0
        Gbx_Tipo_Pnt_Movimento.TabStop = False
        Gbx_Tipo_Pnt_Movimento.Text = "Tipo do Movimento"
        '
        'Txt_Sg_Tipo_Pnt_Movimento
        '
        Txt_Sg_Tipo_Pnt_Movimento.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(344, 16)
        Txt_Sg_Tipo_Pnt_Movimento.MaxLength = 2
        Txt_Sg_Tipo_Pnt_Movimento.Name = "Txt_Sg_Tipo_Pnt_Movimento"
        Txt_Sg_Tipo_Pnt_Movimento.ReadOnly = True
        Txt_Sg_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(36, 23)
        Txt_Sg_Tipo_Pnt_Movimento.TabIndex = 8
        Txt_Sg_Tipo_Pnt_Movimento.TabStop = False
        Txt_Sg_Tipo_Pnt_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Pnt_Movimento
        '
        Lbl_Tipo_Pnt_Movimento.AutoSize = True
        Lbl_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(6, 20)
        Lbl_Tipo_Pnt_Movimento.Name = "Lbl_Tipo_Pnt_Movimento"
        Lbl_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(33, 15)
        Lbl_Tipo_Pnt_Movimento.TabIndex = 0
        Lbl_Tipo_Pnt_Movimento.Text = "Tipo:"
        Lbl_Tipo_Pnt_Movimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Pnt_Movimento
        '
        Txt_Ds_Tipo_Pnt_Movimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Tipo_Pnt_Movimento.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(379, 16)
        Txt_Ds_Tipo_Pnt_Movimento.MaxLength = 255
        Txt_Ds_Tipo_Pnt_Movimento.Name = "Txt_Ds_Tipo_Pnt_Movimento"
        Txt_Ds_Tipo_Pnt_Movimento.ReadOnly = True
        Txt_Ds_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(527, 23)
        Txt_Ds_Tipo_Pnt_Movimento.TabIndex = 9
        Txt_Ds_Tipo_Pnt_Movimento.TabStop = False
        '
        'Txt_Id_Tipo_Pnt_Movimento
        '
        Txt_Id_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(73, 16)
        Txt_Id_Tipo_Pnt_Movimento.MaxLength = 20
        Txt_Id_Tipo_Pnt_Movimento.Name = "Txt_Id_Tipo_Pnt_Movimento"
        Txt_Id_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Tipo_Pnt_Movimento.TabIndex = 1
        Txt_Id_Tipo_Pnt_Movimento.Text = "0"
        Txt_Id_Tipo_Pnt_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Tipo_Pnt_Mov_Clas
        '
        Gbx_Tipo_Pnt_Mov_Clas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Reg_Ult_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Lbl_Observacao)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Reg_Pri_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Txt_Observacao)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Reg_Prox_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Reg_Ant_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Cadastro_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Txt_Sg_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Lbl_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Txt_Ds_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Btn_Localiza_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Controls.Add(Txt_Id_Tipo_Pnt_Mov_Clas)
        Gbx_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(6, 921)
        Gbx_Tipo_Pnt_Mov_Clas.Margin = New System.Windows.Forms.Padding(3, 3, 0, 6)
        Gbx_Tipo_Pnt_Mov_Clas.MinimumSize = New System.Drawing.Size(912, 77)
        Gbx_Tipo_Pnt_Mov_Clas.Name = "Gbx_Tipo_Pnt_Mov_Clas"
        Gbx_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(912, 77)
        Gbx_Tipo_Pnt_Mov_Clas.TabIndex = 8
        Gbx_Tipo_Pnt_Mov_Clas.TabStop = False
        Gbx_Tipo_Pnt_Mov_Clas.Text = "Classificação"
        '
        'Txt_Sg_Tipo_Pnt_Mov_Clas
        '
        Txt_Sg_Tipo_Pnt_Mov_Clas.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(344, 16)
        Txt_Sg_Tipo_Pnt_Mov_Clas.MaxLength = 2
        Txt_Sg_Tipo_Pnt_Mov_Clas.Name = "Txt_Sg_Tipo_Pnt_Mov_Clas"
        Txt_Sg_Tipo_Pnt_Mov_Clas.ReadOnly = True
        Txt_Sg_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(36, 23)
        Txt_Sg_Tipo_Pnt_Mov_Clas.TabIndex = 8
        Txt_Sg_Tipo_Pnt_Mov_Clas.TabStop = False
        Txt_Sg_Tipo_Pnt_Mov_Clas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Pnt_Mov_Clas
        '
        Lbl_Tipo_Pnt_Mov_Clas.AutoSize = True
        Lbl_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(6, 20)
        Lbl_Tipo_Pnt_Mov_Clas.Name = "Lbl_Tipo_Pnt_Mov_Clas"
        Lbl_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(33, 15)
        Lbl_Tipo_Pnt_Mov_Clas.TabIndex = 0
        Lbl_Tipo_Pnt_Mov_Clas.Text = "Tipo:"
        Lbl_Tipo_Pnt_Mov_Clas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Pnt_Mov_Clas
        '
        Txt_Ds_Tipo_Pnt_Mov_Clas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Tipo_Pnt_Mov_Clas.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(379, 16)
        Txt_Ds_Tipo_Pnt_Mov_Clas.MaxLength = 255
        Txt_Ds_Tipo_Pnt_Mov_Clas.Name = "Txt_Ds_Tipo_Pnt_Mov_Clas"
        Txt_Ds_Tipo_Pnt_Mov_Clas.ReadOnly = True
        Txt_Ds_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(527, 23)
        Txt_Ds_Tipo_Pnt_Mov_Clas.TabIndex = 9
        Txt_Ds_Tipo_Pnt_Mov_Clas.TabStop = False
        '
        'Txt_Id_Tipo_Pnt_Mov_Clas
        '
        Txt_Id_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(73, 16)
        Txt_Id_Tipo_Pnt_Mov_Clas.MaxLength = 20
        Txt_Id_Tipo_Pnt_Mov_Clas.Name = "Txt_Id_Tipo_Pnt_Mov_Clas"
        Txt_Id_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Tipo_Pnt_Mov_Clas.TabIndex = 1
        Txt_Id_Tipo_Pnt_Mov_Clas.Text = "0"
        Txt_Id_Tipo_Pnt_Mov_Clas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Pat
        '
        Gbx_Pat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Gbx_Pat.Controls.Add(Txt_Dt_Termino)
        Gbx_Pat.Controls.Add(Txt_Dt_Inicio)
        Gbx_Pat.Controls.Add(Lbl_Id_Pat)
        Gbx_Pat.Controls.Add(Btn_Cadastro_Pat)
        Gbx_Pat.Controls.Add(Btn_Localiza_Pat)
        Gbx_Pat.Controls.Add(Txt_Id_Pat)
        Gbx_Pat.Controls.Add(Txt_Ds_Pat)
        Gbx_Pat.Controls.Add(Lbl_Dt_Termino)
        Gbx_Pat.Controls.Add(Lbl_Dt_Inicio)
        Gbx_Pat.Location = New System.Drawing.Point(6, 91)
        Gbx_Pat.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Gbx_Pat.Name = "Gbx_Pat"
        Gbx_Pat.Size = New System.Drawing.Size(895, 44)
        Gbx_Pat.TabIndex = 2
        Gbx_Pat.TabStop = False
        Gbx_Pat.Text = "Patrimônio"
        '
        'Txt_Dt_Termino
        '
        Txt_Dt_Termino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Dt_Termino.Location = New System.Drawing.Point(817, 16)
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
        Txt_Dt_Inicio.Location = New System.Drawing.Point(720, 16)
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
        Txt_Ds_Pat.Location = New System.Drawing.Point(251, 16)
        Txt_Ds_Pat.MaxLength = 255
        Txt_Ds_Pat.Name = "Txt_Ds_Pat"
        Txt_Ds_Pat.ReadOnly = True
        Txt_Ds_Pat.Size = New System.Drawing.Size(442, 23)
        Txt_Ds_Pat.TabIndex = 4
        Txt_Ds_Pat.TabStop = False
        '
        'Lbl_Dt_Termino
        '
        Lbl_Dt_Termino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lbl_Dt_Termino.AutoSize = True
        Lbl_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Dt_Termino.Location = New System.Drawing.Point(792, 20)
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
        Lbl_Dt_Inicio.Location = New System.Drawing.Point(699, 20)
        Lbl_Dt_Inicio.Name = "Lbl_Dt_Inicio"
        Lbl_Dt_Inicio.Size = New System.Drawing.Size(21, 15)
        Lbl_Dt_Inicio.TabIndex = 5
        Lbl_Dt_Inicio.Text = "De"
        Lbl_Dt_Inicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados
        '
        Tcl_Dados.Controls.Add(Tcl_Dados_Tpg_Principal)
        Tcl_Dados.Controls.Add(Tcl_Dados_Tpg_Almoxarifado)
        Tcl_Dados.Controls.Add(Tcl_Dados_Tpg_Validacao)
        Tcl_Dados.Controls.Add(Tcl_Dados_Tpg_Laudo)
        Tcl_Dados.Dock = System.Windows.Forms.DockStyle.Fill
        Tcl_Dados.Location = New System.Drawing.Point(3, 3)
        Tcl_Dados.Name = "Tcl_Dados"
        Tcl_Dados.SelectedIndex = 0
        Tcl_Dados.Size = New System.Drawing.Size(948, 589)
        Tcl_Dados.TabIndex = 0
        '
        'Tcl_Dados_Tpg_Principal
        '
        Tcl_Dados_Tpg_Principal.AutoScroll = True
        Tcl_Dados_Tpg_Principal.AutoScrollMargin = New System.Drawing.Size(1, 1)
        Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Tcl_Dados_Tpg_Principal.Controls.Add(Tlp_Ponto_Notavel_Instalar)
        Tcl_Dados_Tpg_Principal.Controls.Add(Gbx_Tipo_Pnt_Mov_Clas)
        Tcl_Dados_Tpg_Principal.Controls.Add(Gbx_Tipo_Pnt_Movimento)
        Tcl_Dados_Tpg_Principal.Controls.Add(Gbx_Ponto_Notavel_Instalar)
        Tcl_Dados_Tpg_Principal.Controls.Add(Tlp_Ponto_Notavel_Retirar)
        Tcl_Dados_Tpg_Principal.Controls.Add(Gbx_Tipo_Pnt_Causas)
        Tcl_Dados_Tpg_Principal.Controls.Add(Gbx_Os_Comercial)
        Tcl_Dados_Tpg_Principal.Controls.Add(Gbx_Pat)
        Tcl_Dados_Tpg_Principal.Controls.Add(Gbx_Ponto_Notavel_Retirar)
        Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(940, 561)
        Tcl_Dados_Tpg_Principal.TabIndex = 0
        Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Tlp_Ponto_Notavel_Instalar
        '
        Tlp_Ponto_Notavel_Instalar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Tlp_Ponto_Notavel_Instalar.ColumnCount = 2
        Tlp_Ponto_Notavel_Instalar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Tlp_Ponto_Notavel_Instalar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Tlp_Ponto_Notavel_Instalar.Controls.Add(Tlp_Ponto_Notavel_Instalar_Action, 0, 0)
        Tlp_Ponto_Notavel_Instalar.Controls.Add(Dwg_Ponto_Notavel_Instalar, 1, 0)
        Tlp_Ponto_Notavel_Instalar.Location = New System.Drawing.Point(6, 812)
        Tlp_Ponto_Notavel_Instalar.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Tlp_Ponto_Notavel_Instalar.MinimumSize = New System.Drawing.Size(912, 105)
        Tlp_Ponto_Notavel_Instalar.Name = "Tlp_Ponto_Notavel_Instalar"
        Tlp_Ponto_Notavel_Instalar.RowCount = 1
        Tlp_Ponto_Notavel_Instalar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Tlp_Ponto_Notavel_Instalar.Size = New System.Drawing.Size(912, 105)
        Tlp_Ponto_Notavel_Instalar.TabIndex = 7
        '
        'Tlp_Ponto_Notavel_Instalar_Action
        '
        Tlp_Ponto_Notavel_Instalar_Action.ColumnCount = 1
        Tlp_Ponto_Notavel_Instalar_Action.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Tlp_Ponto_Notavel_Instalar_Action.Controls.Add(Btn_Adiciona_Ponto_Notavel_Instalar, 0, 0)
        Tlp_Ponto_Notavel_Instalar_Action.Controls.Add(Btn_Remove_Ponto_Notavel_Instalar, 0, 1)
        Tlp_Ponto_Notavel_Instalar_Action.Dock = System.Windows.Forms.DockStyle.Top
        Tlp_Ponto_Notavel_Instalar_Action.Location = New System.Drawing.Point(3, 3)
        Tlp_Ponto_Notavel_Instalar_Action.Name = "Tlp_Ponto_Notavel_Instalar_Action"
        Tlp_Ponto_Notavel_Instalar_Action.RowCount = 2
        Tlp_Ponto_Notavel_Instalar_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Tlp_Ponto_Notavel_Instalar_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Tlp_Ponto_Notavel_Instalar_Action.Size = New System.Drawing.Size(41, 99)
        Tlp_Ponto_Notavel_Instalar_Action.TabIndex = 0
        '
        'Dwg_Ponto_Notavel_Instalar
        '
        Dwg_Ponto_Notavel_Instalar.AllowUserToOrderColumns = True
        Dwg_Ponto_Notavel_Instalar.AllowUserToResizeRows = False
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.WhiteSmoke
        Dwg_Ponto_Notavel_Instalar.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle47
        Dwg_Ponto_Notavel_Instalar.BackgroundColor = System.Drawing.SystemColors.Window
        Dwg_Ponto_Notavel_Instalar.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Dwg_Ponto_Notavel_Instalar.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle48.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Dwg_Ponto_Notavel_Instalar.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle48
        Dwg_Ponto_Notavel_Instalar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Dwg_Ponto_Notavel_Instalar.Dock = System.Windows.Forms.DockStyle.Fill
        Dwg_Ponto_Notavel_Instalar.EnableHeadersVisualStyles = False
        Dwg_Ponto_Notavel_Instalar.GridColor = System.Drawing.SystemColors.Window
        Dwg_Ponto_Notavel_Instalar.Location = New System.Drawing.Point(50, 3)
        Dwg_Ponto_Notavel_Instalar.MultiSelect = False
        Dwg_Ponto_Notavel_Instalar.Name = "Dwg_Ponto_Notavel_Instalar"
        Dwg_Ponto_Notavel_Instalar.ReadOnly = True
        Dwg_Ponto_Notavel_Instalar.RowHeadersVisible = False
        Dwg_Ponto_Notavel_Instalar.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dwg_Ponto_Notavel_Instalar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Dwg_Ponto_Notavel_Instalar.ShowCellToolTips = False
        Dwg_Ponto_Notavel_Instalar.Size = New System.Drawing.Size(859, 99)
        Dwg_Ponto_Notavel_Instalar.TabIndex = 1
        Dwg_Ponto_Notavel_Instalar.TabStop = False
        '
        'Tlp_Ponto_Notavel_Retirar
        '
        Tlp_Ponto_Notavel_Retirar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Tlp_Ponto_Notavel_Retirar.ColumnCount = 2
        Tlp_Ponto_Notavel_Retirar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Tlp_Ponto_Notavel_Retirar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Tlp_Ponto_Notavel_Retirar.Controls.Add(Tlp_Ponto_Notavel_Retirar_Action, 0, 0)
        Tlp_Ponto_Notavel_Retirar.Controls.Add(Dwg_Ponto_Notavel_Retirar, 1, 0)
        Tlp_Ponto_Notavel_Retirar.Location = New System.Drawing.Point(6, 442)
        Tlp_Ponto_Notavel_Retirar.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Tlp_Ponto_Notavel_Retirar.MinimumSize = New System.Drawing.Size(912, 105)
        Tlp_Ponto_Notavel_Retirar.Name = "Tlp_Ponto_Notavel_Retirar"
        Tlp_Ponto_Notavel_Retirar.RowCount = 1
        Tlp_Ponto_Notavel_Retirar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Tlp_Ponto_Notavel_Retirar.Size = New System.Drawing.Size(912, 105)
        Tlp_Ponto_Notavel_Retirar.TabIndex = 5
        '
        'Tlp_Ponto_Notavel_Retirar_Action
        '
        Tlp_Ponto_Notavel_Retirar_Action.ColumnCount = 1
        Tlp_Ponto_Notavel_Retirar_Action.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Tlp_Ponto_Notavel_Retirar_Action.Controls.Add(Btn_Adiciona_Ponto_Notavel_Retirar, 0, 0)
        Tlp_Ponto_Notavel_Retirar_Action.Controls.Add(Btn_Remove_Ponto_Notavel_Retirar, 0, 1)
        Tlp_Ponto_Notavel_Retirar_Action.Dock = System.Windows.Forms.DockStyle.Top
        Tlp_Ponto_Notavel_Retirar_Action.Location = New System.Drawing.Point(3, 3)
        Tlp_Ponto_Notavel_Retirar_Action.Name = "Tlp_Ponto_Notavel_Retirar_Action"
        Tlp_Ponto_Notavel_Retirar_Action.RowCount = 2
        Tlp_Ponto_Notavel_Retirar_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Tlp_Ponto_Notavel_Retirar_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Tlp_Ponto_Notavel_Retirar_Action.Size = New System.Drawing.Size(41, 99)
        Tlp_Ponto_Notavel_Retirar_Action.TabIndex = 0
        '
        'Dwg_Ponto_Notavel_Retirar
        '
        Dwg_Ponto_Notavel_Retirar.AllowUserToOrderColumns = True
        Dwg_Ponto_Notavel_Retirar.AllowUserToResizeRows = False
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.WhiteSmoke
        Dwg_Ponto_Notavel_Retirar.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle49
        Dwg_Ponto_Notavel_Retirar.BackgroundColor = System.Drawing.SystemColors.Window
        Dwg_Ponto_Notavel_Retirar.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Dwg_Ponto_Notavel_Retirar.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle50.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Dwg_Ponto_Notavel_Retirar.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle50
        Dwg_Ponto_Notavel_Retirar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Dwg_Ponto_Notavel_Retirar.Dock = System.Windows.Forms.DockStyle.Fill
        Dwg_Ponto_Notavel_Retirar.EnableHeadersVisualStyles = False
        Dwg_Ponto_Notavel_Retirar.GridColor = System.Drawing.SystemColors.Window
        Dwg_Ponto_Notavel_Retirar.Location = New System.Drawing.Point(50, 3)
        Dwg_Ponto_Notavel_Retirar.MultiSelect = False
        Dwg_Ponto_Notavel_Retirar.Name = "Dwg_Ponto_Notavel_Retirar"
        Dwg_Ponto_Notavel_Retirar.ReadOnly = True
        Dwg_Ponto_Notavel_Retirar.RowHeadersVisible = False
        Dwg_Ponto_Notavel_Retirar.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dwg_Ponto_Notavel_Retirar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Dwg_Ponto_Notavel_Retirar.ShowCellToolTips = False
        Dwg_Ponto_Notavel_Retirar.Size = New System.Drawing.Size(859, 99)
        Dwg_Ponto_Notavel_Retirar.TabIndex = 1
        Dwg_Ponto_Notavel_Retirar.TabStop = False
        '
        'Tcl_Dados_Tpg_Almoxarifado
        '
        Tcl_Dados_Tpg_Almoxarifado.AutoScroll = True
        Tcl_Dados_Tpg_Almoxarifado.BackColor = System.Drawing.SystemColors.Control
        Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Tlp_Almoxarifado)
        Tcl_Dados_Tpg_Almoxarifado.Location = New System.Drawing.Point(4, 24)
        Tcl_Dados_Tpg_Almoxarifado.Name = "Tcl_Dados_Tpg_Almoxarifado"
        Tcl_Dados_Tpg_Almoxarifado.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Tcl_Dados_Tpg_Almoxarifado.Size = New System.Drawing.Size(940, 561)
        Tcl_Dados_Tpg_Almoxarifado.TabIndex = 1
        Tcl_Dados_Tpg_Almoxarifado.Text = "Almoxarifado"
        '
        'Tlp_Almoxarifado
        '
        Tlp_Almoxarifado.ColumnCount = 1
        Tlp_Almoxarifado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Tlp_Almoxarifado.Controls.Add(Pnl_Saida_Almox, 0, 1)
        Tlp_Almoxarifado.Controls.Add(Pnl_Laudo_Almox, 0, 0)
        Tlp_Almoxarifado.Dock = System.Windows.Forms.DockStyle.Fill
        Tlp_Almoxarifado.Location = New System.Drawing.Point(3, 0)
        Tlp_Almoxarifado.Name = "Tlp_Almoxarifado"
        Tlp_Almoxarifado.RowCount = 2
        Tlp_Almoxarifado.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Tlp_Almoxarifado.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Tlp_Almoxarifado.Size = New System.Drawing.Size(937, 561)
        Tlp_Almoxarifado.TabIndex = 0
        '
        'Pnl_Saida_Almox
        '
        Pnl_Saida_Almox.Controls.Add(Tlp_Ponto_Notavel_Saida_Dmv)
        Pnl_Saida_Almox.Controls.Add(Pnl_Saida_Almox_Total)
        Pnl_Saida_Almox.Controls.Add(Pnl_Saida_Almox_Dados)
        Pnl_Saida_Almox.Dock = System.Windows.Forms.DockStyle.Fill
        Pnl_Saida_Almox.Location = New System.Drawing.Point(0, 280)
        Pnl_Saida_Almox.Margin = New System.Windows.Forms.Padding(0)
        Pnl_Saida_Almox.Name = "Pnl_Saida_Almox"
        Pnl_Saida_Almox.Size = New System.Drawing.Size(937, 281)
        Pnl_Saida_Almox.TabIndex = 1
        '
        'Tlp_Ponto_Notavel_Saida_Dmv
        '
        Tlp_Ponto_Notavel_Saida_Dmv.ColumnCount = 2
        Tlp_Ponto_Notavel_Saida_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Tlp_Ponto_Notavel_Saida_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Tlp_Ponto_Notavel_Saida_Dmv.Controls.Add(Tlp_Ponto_Notavel_Saida_Dmv_Action, 0, 0)
        Tlp_Ponto_Notavel_Saida_Dmv.Controls.Add(Dwg_Ponto_Notavel_Saida_Dmv, 1, 0)
        Tlp_Ponto_Notavel_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Tlp_Ponto_Notavel_Saida_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Tlp_Ponto_Notavel_Saida_Dmv.Location = New System.Drawing.Point(0, 59)
        Tlp_Ponto_Notavel_Saida_Dmv.Name = "Tlp_Ponto_Notavel_Saida_Dmv"
        Tlp_Ponto_Notavel_Saida_Dmv.RowCount = 1
        Tlp_Ponto_Notavel_Saida_Dmv.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Tlp_Ponto_Notavel_Saida_Dmv.Size = New System.Drawing.Size(937, 194)
        Tlp_Ponto_Notavel_Saida_Dmv.TabIndex = 1
        '
        'Tlp_Ponto_Notavel_Saida_Dmv_Action
        '
        Tlp_Ponto_Notavel_Saida_Dmv_Action.ColumnCount = 1
        Tlp_Ponto_Notavel_Saida_Dmv_Action.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Tlp_Ponto_Notavel_Saida_Dmv_Action.Controls.Add(Btn_Adiciona_Ponto_Notavel_Saida_Dmv, 0, 0)
        Tlp_Ponto_Notavel_Saida_Dmv_Action.Controls.Add(Btn_Remove_Ponto_Notavel_Saida_Dmv, 0, 1)
        Tlp_Ponto_Notavel_Saida_Dmv_Action.Dock = System.Windows.Forms.DockStyle.Top
        Tlp_Ponto_Notavel_Saida_Dmv_Action.Location = New System.Drawing.Point(3, 3)
        Tlp_Ponto_Notavel_Saida_Dmv_Action.Name = "Tlp_Ponto_Notavel_Saida_Dmv_Action"
        Tlp_Ponto_Notavel_Saida_Dmv_Action.RowCount = 2
        Tlp_Ponto_Notavel_Saida_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Tlp_Ponto_Notavel_Saida_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Tlp_Ponto_Notavel_Saida_Dmv_Action.Size = New System.Drawing.Size(41, 99)
        Tlp_Ponto_Notavel_Saida_Dmv_Action.TabIndex = 0
        '
        'Dwg_Ponto_Notavel_Saida_Dmv
        '
        Dwg_Ponto_Notavel_Saida_Dmv.AllowUserToOrderColumns = True
        Dwg_Ponto_Notavel_Saida_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle51.BackColor = System.Drawing.Color.WhiteSmoke
        Dwg_Ponto_Notavel_Saida_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle51
        Dwg_Ponto_Notavel_Saida_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Dwg_Ponto_Notavel_Saida_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Dwg_Ponto_Notavel_Saida_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle52.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle52.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Dwg_Ponto_Notavel_Saida_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle52
        Dwg_Ponto_Notavel_Saida_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Dwg_Ponto_Notavel_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Dwg_Ponto_Notavel_Saida_Dmv.EnableHeadersVisualStyles = False
        Dwg_Ponto_Notavel_Saida_Dmv.GridColor = System.Drawing.SystemColors.Window
        Dwg_Ponto_Notavel_Saida_Dmv.Location = New System.Drawing.Point(50, 3)
        Dwg_Ponto_Notavel_Saida_Dmv.Name = "Dwg_Ponto_Notavel_Saida_Dmv"
        Dwg_Ponto_Notavel_Saida_Dmv.ReadOnly = True
        Dwg_Ponto_Notavel_Saida_Dmv.RowHeadersVisible = False
        Dwg_Ponto_Notavel_Saida_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dwg_Ponto_Notavel_Saida_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Dwg_Ponto_Notavel_Saida_Dmv.ShowCellToolTips = False
        Dwg_Ponto_Notavel_Saida_Dmv.Size = New System.Drawing.Size(884, 188)
        Dwg_Ponto_Notavel_Saida_Dmv.TabIndex = 1
        Dwg_Ponto_Notavel_Saida_Dmv.TabStop = False
        '
        'Pnl_Saida_Almox_Total
        '
        Pnl_Saida_Almox_Total.Controls.Add(TextBox3)
        Pnl_Saida_Almox_Total.Controls.Add(TextBox4)
        Pnl_Saida_Almox_Total.Controls.Add(Label3)
        Pnl_Saida_Almox_Total.Controls.Add(Label4)
        Pnl_Saida_Almox_Total.Dock = System.Windows.Forms.DockStyle.Bottom
        Pnl_Saida_Almox_Total.ForeColor = System.Drawing.SystemColors.WindowText
        Pnl_Saida_Almox_Total.Location = New System.Drawing.Point(0, 253)
        Pnl_Saida_Almox_Total.Name = "Pnl_Saida_Almox_Total"
        Pnl_Saida_Almox_Total.Size = New System.Drawing.Size(937, 28)
        Pnl_Saida_Almox_Total.TabIndex = 2
        '
        'TextBox3
        '
        TextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TextBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
        TextBox3.Location = New System.Drawing.Point(802, 3)
        TextBox3.MaxLength = 17
        TextBox3.Name = "TextBox3"
        TextBox3.ReadOnly = True
        TextBox3.Size = New System.Drawing.Size(130, 23)
        TextBox3.TabIndex = 3
        TextBox3.TabStop = False
        TextBox3.Text = "0,00000"
        TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        TextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TextBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        TextBox4.ForeColor = System.Drawing.SystemColors.WindowText
        TextBox4.Location = New System.Drawing.Point(594, 3)
        TextBox4.MaxLength = 17
        TextBox4.Name = "TextBox4"
        TextBox4.ReadOnly = True
        TextBox4.Size = New System.Drawing.Size(130, 23)
        TextBox4.TabIndex = 1
        TextBox4.TabStop = False
        TextBox4.Text = "0,00"
        TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Label3.Location = New System.Drawing.Point(513, 7)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(75, 15)
        Label3.TabIndex = 0
        Label3.Text = "Total Metros:"
        Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Label4.Location = New System.Drawing.Point(724, 7)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(72, 15)
        Label4.TabIndex = 2
        Label4.Text = "Total Quilos:"
        Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Pnl_Saida_Almox_Dados
        '
        Pnl_Saida_Almox_Dados.Controls.Add(Txt_Id_Saida_Almox)
        Pnl_Saida_Almox_Dados.Controls.Add(Txt_Id_Ordem_Saida_Almox)
        Pnl_Saida_Almox_Dados.Controls.Add(Lbl_Saida)
        Pnl_Saida_Almox_Dados.Controls.Add(Lbl_Tipo_Ordem_Saida_Almox)
        Pnl_Saida_Almox_Dados.Controls.Add(Btn_Localiza_Outra_Saida)
        Pnl_Saida_Almox_Dados.Controls.Add(Lbl_Sub_Ordem_Saida_Almox)
        Pnl_Saida_Almox_Dados.Controls.Add(Txt_Ds_Saida_Almox)
        Pnl_Saida_Almox_Dados.Controls.Add(Txt_Sub_Ordem_Saida_Almox)
        Pnl_Saida_Almox_Dados.Controls.Add(Txt_Tipo_Ordem_Saida_Almox)
        Pnl_Saida_Almox_Dados.Controls.Add(Lbl_Ordem_Saida_Almox)
        Pnl_Saida_Almox_Dados.Controls.Add(Txt_Data_Requisicao_Almox)
        Pnl_Saida_Almox_Dados.Controls.Add(Lbl_Data_Requisicao_Almox)
        Pnl_Saida_Almox_Dados.Controls.Add(Lbl_Data_Saida_Almox)
        Pnl_Saida_Almox_Dados.Controls.Add(Txt_Ordem_Saida_Almox)
        Pnl_Saida_Almox_Dados.Controls.Add(Txt_Data_Saida_Almox)
        Pnl_Saida_Almox_Dados.Dock = System.Windows.Forms.DockStyle.Top
        Pnl_Saida_Almox_Dados.Location = New System.Drawing.Point(0, 0)
        Pnl_Saida_Almox_Dados.Margin = New System.Windows.Forms.Padding(1)
        Pnl_Saida_Almox_Dados.Name = "Pnl_Saida_Almox_Dados"
        Pnl_Saida_Almox_Dados.Size = New System.Drawing.Size(937, 59)
        Pnl_Saida_Almox_Dados.TabIndex = 0
        '
        'Txt_Id_Ordem_Saida_Almox
        '
        Txt_Id_Ordem_Saida_Almox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Id_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Txt_Id_Ordem_Saida_Almox.Location = New System.Drawing.Point(905, 32)
        Txt_Id_Ordem_Saida_Almox.MaxLength = 20
        Txt_Id_Ordem_Saida_Almox.Name = "Txt_Id_Ordem_Saida_Almox"
        Txt_Id_Ordem_Saida_Almox.ReadOnly = True
        Txt_Id_Ordem_Saida_Almox.Size = New System.Drawing.Size(27, 23)
        Txt_Id_Ordem_Saida_Almox.TabIndex = 14
        Txt_Id_Ordem_Saida_Almox.TabStop = False
        Txt_Id_Ordem_Saida_Almox.Text = "0"
        Txt_Id_Ordem_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Txt_Id_Ordem_Saida_Almox.Visible = False
        '
        'Lbl_Tipo_Ordem_Saida_Almox
        '
        Lbl_Tipo_Ordem_Saida_Almox.AutoSize = True
        Lbl_Tipo_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Tipo_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Lbl_Tipo_Ordem_Saida_Almox.Location = New System.Drawing.Point(677, 36)
        Lbl_Tipo_Ordem_Saida_Almox.Name = "Lbl_Tipo_Ordem_Saida_Almox"
        Lbl_Tipo_Ordem_Saida_Almox.Size = New System.Drawing.Size(33, 15)
        Lbl_Tipo_Ordem_Saida_Almox.TabIndex = 12
        Lbl_Tipo_Ordem_Saida_Almox.Text = "Tipo:"
        Lbl_Tipo_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Sub_Ordem_Saida_Almox
        '
        Lbl_Sub_Ordem_Saida_Almox.AutoSize = True
        Lbl_Sub_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Sub_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Lbl_Sub_Ordem_Saida_Almox.Location = New System.Drawing.Point(457, 36)
        Lbl_Sub_Ordem_Saida_Almox.Name = "Lbl_Sub_Ordem_Saida_Almox"
        Lbl_Sub_Ordem_Saida_Almox.Size = New System.Drawing.Size(72, 15)
        Lbl_Sub_Ordem_Saida_Almox.TabIndex = 10
        Lbl_Sub_Ordem_Saida_Almox.Text = "Sub-Ordem:"
        Lbl_Sub_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sub_Ordem_Saida_Almox
        '
        Txt_Sub_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
    End Sub

End Class
