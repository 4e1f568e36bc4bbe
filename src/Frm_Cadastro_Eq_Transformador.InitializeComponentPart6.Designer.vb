Partial Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Lbl_Tipo_Fases_Polos
        '
        Me.Lbl_Tipo_Fases_Polos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Fases_Polos.AutoSize = True
        Me.Lbl_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Fases_Polos.Location = New System.Drawing.Point(6, 10)
        Me.Lbl_Tipo_Fases_Polos.Name = "Lbl_Tipo_Fases_Polos"
        Me.Lbl_Tipo_Fases_Polos.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Tipo_Fases_Polos.TabIndex = 0
        Me.Lbl_Tipo_Fases_Polos.Text = "Fases/Polos:"
        Me.Lbl_Tipo_Fases_Polos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Fases_Polos
        '
        Me.Txt_Ds_Tipo_Fases_Polos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fases_Polos.Location = New System.Drawing.Point(428, 6)
        Me.Txt_Ds_Tipo_Fases_Polos.MaxLength = 255
        Me.Txt_Ds_Tipo_Fases_Polos.Name = "Txt_Ds_Tipo_Fases_Polos"
        Me.Txt_Ds_Tipo_Fases_Polos.ReadOnly = True
        Me.Txt_Ds_Tipo_Fases_Polos.Size = New System.Drawing.Size(509, 23)
        Me.Txt_Ds_Tipo_Fases_Polos.TabIndex = 9
        Me.Txt_Ds_Tipo_Fases_Polos.TabStop = False
        '
        'Txt_Id_Tipo_Fases_Polos
        '
        Me.Txt_Id_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fases_Polos.Location = New System.Drawing.Point(103, 6)
        Me.Txt_Id_Tipo_Fases_Polos.MaxLength = 20
        Me.Txt_Id_Tipo_Fases_Polos.Name = "Txt_Id_Tipo_Fases_Polos"
        Me.Txt_Id_Tipo_Fases_Polos.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fases_Polos.TabIndex = 1
        Me.Txt_Id_Tipo_Fases_Polos.Text = "0"
        Me.Txt_Id_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Dados_Eletricos_Tensao_Nominal
        '
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Tensao_Terciaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Tensao_Terciaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Tensao_Terciaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Tensao_Terciaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Cadastro_Tipo_Tensao_Terciaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Txt_Vl_Tipo_Tensao_Terciaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Lbl_Tipo_Tensao_Terciaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Txt_Ds_Tipo_Tensao_Terciaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Localiza_Tipo_Tensao_Terciaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Txt_Id_Tipo_Tensao_Terciaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Tensao_Secundaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Tensao_Secundaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Tensao_Secundaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Tensao_Secundaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Cadastro_Tipo_Tensao_Secundaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Txt_Vl_Tipo_Tensao_Secundaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Lbl_Tipo_Tensao_Secundaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Txt_Ds_Tipo_Tensao_Secundaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Localiza_Tipo_Tensao_Secundaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Txt_Id_Tipo_Tensao_Secundaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Tensao_Primaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Tensao_Primaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Tensao_Primaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Tensao_Primaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Cadastro_Tipo_Tensao_Primaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Txt_Vl_Tipo_Tensao_Primaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Lbl_Tipo_Tensao_Primaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Txt_Ds_Tipo_Tensao_Primaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Btn_Localiza_Tipo_Tensao_Primaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Controls.Add(Me.Txt_Id_Tipo_Tensao_Primaria)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Location = New System.Drawing.Point(4, 163)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Name = "Gbx_Dados_Eletricos_Tensao_Nominal"
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Size = New System.Drawing.Size(938, 105)
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.TabIndex = 11
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.TabStop = False
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.Text = "Tensão Nominal (V)"
        '
        'Txt_Vl_Tipo_Tensao_Terciaria
        '
        Me.Txt_Vl_Tipo_Tensao_Terciaria.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Tensao_Terciaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Tensao_Terciaria.Location = New System.Drawing.Point(375, 76)
        Me.Txt_Vl_Tipo_Tensao_Terciaria.MaxLength = 20
        Me.Txt_Vl_Tipo_Tensao_Terciaria.Name = "Txt_Vl_Tipo_Tensao_Terciaria"
        Me.Txt_Vl_Tipo_Tensao_Terciaria.ReadOnly = True
        Me.Txt_Vl_Tipo_Tensao_Terciaria.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Tensao_Terciaria.TabIndex = 28
        Me.Txt_Vl_Tipo_Tensao_Terciaria.TabStop = False
        Me.Txt_Vl_Tipo_Tensao_Terciaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Tensao_Terciaria
        '
        Me.Lbl_Tipo_Tensao_Terciaria.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Tensao_Terciaria.AutoSize = True
        Me.Lbl_Tipo_Tensao_Terciaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Tensao_Terciaria.Location = New System.Drawing.Point(2, 80)
        Me.Lbl_Tipo_Tensao_Terciaria.Name = "Lbl_Tipo_Tensao_Terciaria"
        Me.Lbl_Tipo_Tensao_Terciaria.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Tipo_Tensao_Terciaria.TabIndex = 20
        Me.Lbl_Tipo_Tensao_Terciaria.Text = "Terciária:"
        Me.Lbl_Tipo_Tensao_Terciaria.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Tensao_Terciaria
        '
        Me.Txt_Ds_Tipo_Tensao_Terciaria.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Tensao_Terciaria.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Tensao_Terciaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Tensao_Terciaria.Location = New System.Drawing.Point(482, 76)
        Me.Txt_Ds_Tipo_Tensao_Terciaria.MaxLength = 255
        Me.Txt_Ds_Tipo_Tensao_Terciaria.Name = "Txt_Ds_Tipo_Tensao_Terciaria"
        Me.Txt_Ds_Tipo_Tensao_Terciaria.ReadOnly = True
        Me.Txt_Ds_Tipo_Tensao_Terciaria.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Tipo_Tensao_Terciaria.TabIndex = 29
        Me.Txt_Ds_Tipo_Tensao_Terciaria.TabStop = False
        '
        'Txt_Id_Tipo_Tensao_Terciaria
        '
        Me.Txt_Id_Tipo_Tensao_Terciaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Tensao_Terciaria.Location = New System.Drawing.Point(99, 76)
        Me.Txt_Id_Tipo_Tensao_Terciaria.MaxLength = 20
        Me.Txt_Id_Tipo_Tensao_Terciaria.Name = "Txt_Id_Tipo_Tensao_Terciaria"
        Me.Txt_Id_Tipo_Tensao_Terciaria.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Tensao_Terciaria.TabIndex = 21
        Me.Txt_Id_Tipo_Tensao_Terciaria.Text = "0"
        Me.Txt_Id_Tipo_Tensao_Terciaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Tipo_Tensao_Secundaria
        '
        Me.Txt_Vl_Tipo_Tensao_Secundaria.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Tensao_Secundaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Tensao_Secundaria.Location = New System.Drawing.Point(375, 47)
        Me.Txt_Vl_Tipo_Tensao_Secundaria.MaxLength = 20
        Me.Txt_Vl_Tipo_Tensao_Secundaria.Name = "Txt_Vl_Tipo_Tensao_Secundaria"
        Me.Txt_Vl_Tipo_Tensao_Secundaria.ReadOnly = True
        Me.Txt_Vl_Tipo_Tensao_Secundaria.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Tensao_Secundaria.TabIndex = 18
        Me.Txt_Vl_Tipo_Tensao_Secundaria.TabStop = False
        Me.Txt_Vl_Tipo_Tensao_Secundaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Tensao_Secundaria
        '
        Me.Lbl_Tipo_Tensao_Secundaria.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Tensao_Secundaria.AutoSize = True
        Me.Lbl_Tipo_Tensao_Secundaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Tensao_Secundaria.Location = New System.Drawing.Point(2, 51)
        Me.Lbl_Tipo_Tensao_Secundaria.Name = "Lbl_Tipo_Tensao_Secundaria"
        Me.Lbl_Tipo_Tensao_Secundaria.Size = New System.Drawing.Size(68, 15)
        Me.Lbl_Tipo_Tensao_Secundaria.TabIndex = 10
        Me.Lbl_Tipo_Tensao_Secundaria.Text = "Secundária:"
        Me.Lbl_Tipo_Tensao_Secundaria.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Tensao_Secundaria
        '
        Me.Txt_Ds_Tipo_Tensao_Secundaria.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Tensao_Secundaria.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Tensao_Secundaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Tensao_Secundaria.Location = New System.Drawing.Point(482, 47)
        Me.Txt_Ds_Tipo_Tensao_Secundaria.MaxLength = 255
        Me.Txt_Ds_Tipo_Tensao_Secundaria.Name = "Txt_Ds_Tipo_Tensao_Secundaria"
        Me.Txt_Ds_Tipo_Tensao_Secundaria.ReadOnly = True
        Me.Txt_Ds_Tipo_Tensao_Secundaria.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Tipo_Tensao_Secundaria.TabIndex = 19
        Me.Txt_Ds_Tipo_Tensao_Secundaria.TabStop = False
        '
        'Txt_Id_Tipo_Tensao_Secundaria
        '
        Me.Txt_Id_Tipo_Tensao_Secundaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Tensao_Secundaria.Location = New System.Drawing.Point(99, 47)
        Me.Txt_Id_Tipo_Tensao_Secundaria.MaxLength = 20
        Me.Txt_Id_Tipo_Tensao_Secundaria.Name = "Txt_Id_Tipo_Tensao_Secundaria"
        Me.Txt_Id_Tipo_Tensao_Secundaria.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Tensao_Secundaria.TabIndex = 11
        Me.Txt_Id_Tipo_Tensao_Secundaria.Text = "0"
        Me.Txt_Id_Tipo_Tensao_Secundaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Tipo_Tensao_Primaria
        '
        Me.Txt_Vl_Tipo_Tensao_Primaria.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Tensao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Tensao_Primaria.Location = New System.Drawing.Point(375, 18)
        Me.Txt_Vl_Tipo_Tensao_Primaria.MaxLength = 20
        Me.Txt_Vl_Tipo_Tensao_Primaria.Name = "Txt_Vl_Tipo_Tensao_Primaria"
        Me.Txt_Vl_Tipo_Tensao_Primaria.ReadOnly = True
        Me.Txt_Vl_Tipo_Tensao_Primaria.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Tensao_Primaria.TabIndex = 8
        Me.Txt_Vl_Tipo_Tensao_Primaria.TabStop = False
        Me.Txt_Vl_Tipo_Tensao_Primaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Tensao_Primaria
        '
        Me.Lbl_Tipo_Tensao_Primaria.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Tensao_Primaria.AutoSize = True
        Me.Lbl_Tipo_Tensao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Tensao_Primaria.Location = New System.Drawing.Point(2, 22)
        Me.Lbl_Tipo_Tensao_Primaria.Name = "Lbl_Tipo_Tensao_Primaria"
        Me.Lbl_Tipo_Tensao_Primaria.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Tipo_Tensao_Primaria.TabIndex = 0
        Me.Lbl_Tipo_Tensao_Primaria.Text = "Primária:"
        Me.Lbl_Tipo_Tensao_Primaria.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Tensao_Primaria
        '
        Me.Txt_Ds_Tipo_Tensao_Primaria.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Tensao_Primaria.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Tensao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Tensao_Primaria.Location = New System.Drawing.Point(482, 18)
        Me.Txt_Ds_Tipo_Tensao_Primaria.MaxLength = 255
        Me.Txt_Ds_Tipo_Tensao_Primaria.Name = "Txt_Ds_Tipo_Tensao_Primaria"
        Me.Txt_Ds_Tipo_Tensao_Primaria.ReadOnly = True
        Me.Txt_Ds_Tipo_Tensao_Primaria.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Tipo_Tensao_Primaria.TabIndex = 9
        Me.Txt_Ds_Tipo_Tensao_Primaria.TabStop = False
        '
        'Txt_Id_Tipo_Tensao_Primaria
        '
        Me.Txt_Id_Tipo_Tensao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Tensao_Primaria.Location = New System.Drawing.Point(99, 18)
        Me.Txt_Id_Tipo_Tensao_Primaria.MaxLength = 20
        Me.Txt_Id_Tipo_Tensao_Primaria.Name = "Txt_Id_Tipo_Tensao_Primaria"
        Me.Txt_Id_Tipo_Tensao_Primaria.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Tensao_Primaria.TabIndex = 1
        Me.Txt_Id_Tipo_Tensao_Primaria.Text = "0"
        Me.Txt_Id_Tipo_Tensao_Primaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Dados_Eletricos_Fases
        '
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Terciaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Cadastro_Tipo_Fase_Conexao_Terciaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Txt_Sg_Tipo_Fase_Conexao_Terciaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Lbl_Tipo_Fase_Conexao_Terciaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Txt_Ds_Tipo_Fase_Conexao_Terciaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Localiza_Tipo_Fase_Conexao_Terciaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Txt_Id_Tipo_Fase_Conexao_Terciaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Cadastro_Tipo_Fase_Conexao_Secundaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Lbl_Tipo_Fase_Conexao_Secundaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Txt_Id_Tipo_Fase_Conexao_Secundaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Txt_Id_Tipo_Fase_Conexao_Primaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Txt_Ds_Tipo_Fase_Conexao_Primaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Lbl_Tipo_Fase_Conexao_Primaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Txt_Sg_Tipo_Fase_Conexao_Primaria)
        Me.Gbx_Dados_Eletricos_Fases.Controls.Add(Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria)
        Me.Gbx_Dados_Eletricos_Fases.Location = New System.Drawing.Point(4, 40)
        Me.Gbx_Dados_Eletricos_Fases.Name = "Gbx_Dados_Eletricos_Fases"
        Me.Gbx_Dados_Eletricos_Fases.Size = New System.Drawing.Size(938, 106)
        Me.Gbx_Dados_Eletricos_Fases.TabIndex = 10
        Me.Gbx_Dados_Eletricos_Fases.TabStop = False
        Me.Gbx_Dados_Eletricos_Fases.Text = "Fases"
        '
        'Txt_Sg_Tipo_Fase_Conexao_Terciaria
        '
        Me.Txt_Sg_Tipo_Fase_Conexao_Terciaria.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fase_Conexao_Terciaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fase_Conexao_Terciaria.Location = New System.Drawing.Point(375, 76)
        Me.Txt_Sg_Tipo_Fase_Conexao_Terciaria.MaxLength = 4
        Me.Txt_Sg_Tipo_Fase_Conexao_Terciaria.Name = "Txt_Sg_Tipo_Fase_Conexao_Terciaria"
        Me.Txt_Sg_Tipo_Fase_Conexao_Terciaria.ReadOnly = True
        Me.Txt_Sg_Tipo_Fase_Conexao_Terciaria.Size = New System.Drawing.Size(48, 23)
        Me.Txt_Sg_Tipo_Fase_Conexao_Terciaria.TabIndex = 28
        Me.Txt_Sg_Tipo_Fase_Conexao_Terciaria.TabStop = False
        Me.Txt_Sg_Tipo_Fase_Conexao_Terciaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Fase_Conexao_Terciaria
        '
        Me.Lbl_Tipo_Fase_Conexao_Terciaria.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Fase_Conexao_Terciaria.AutoSize = True
        Me.Lbl_Tipo_Fase_Conexao_Terciaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Fase_Conexao_Terciaria.Location = New System.Drawing.Point(2, 79)
        Me.Lbl_Tipo_Fase_Conexao_Terciaria.Name = "Lbl_Tipo_Fase_Conexao_Terciaria"
        Me.Lbl_Tipo_Fase_Conexao_Terciaria.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Tipo_Fase_Conexao_Terciaria.TabIndex = 20
        Me.Lbl_Tipo_Fase_Conexao_Terciaria.Text = "Terciária:"
        Me.Lbl_Tipo_Fase_Conexao_Terciaria.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Fase_Conexao_Terciaria
        '
        Me.Txt_Ds_Tipo_Fase_Conexao_Terciaria.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Fase_Conexao_Terciaria.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fase_Conexao_Terciaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fase_Conexao_Terciaria.Location = New System.Drawing.Point(429, 76)
        Me.Txt_Ds_Tipo_Fase_Conexao_Terciaria.MaxLength = 255
        Me.Txt_Ds_Tipo_Fase_Conexao_Terciaria.Name = "Txt_Ds_Tipo_Fase_Conexao_Terciaria"
        Me.Txt_Ds_Tipo_Fase_Conexao_Terciaria.ReadOnly = True
        Me.Txt_Ds_Tipo_Fase_Conexao_Terciaria.Size = New System.Drawing.Size(504, 23)
        Me.Txt_Ds_Tipo_Fase_Conexao_Terciaria.TabIndex = 29
        Me.Txt_Ds_Tipo_Fase_Conexao_Terciaria.TabStop = False
        '
        'Txt_Id_Tipo_Fase_Conexao_Terciaria
        '
        Me.Txt_Id_Tipo_Fase_Conexao_Terciaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fase_Conexao_Terciaria.Location = New System.Drawing.Point(99, 76)
        Me.Txt_Id_Tipo_Fase_Conexao_Terciaria.MaxLength = 20
        Me.Txt_Id_Tipo_Fase_Conexao_Terciaria.Name = "Txt_Id_Tipo_Fase_Conexao_Terciaria"
        Me.Txt_Id_Tipo_Fase_Conexao_Terciaria.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fase_Conexao_Terciaria.TabIndex = 21
        Me.Txt_Id_Tipo_Fase_Conexao_Terciaria.Text = "0"
        Me.Txt_Id_Tipo_Fase_Conexao_Terciaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Fase_Conexao_Secundaria
        '
        Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.Location = New System.Drawing.Point(375, 47)
        Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.MaxLength = 4
        Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.Name = "Txt_Sg_Tipo_Fase_Conexao_Secundaria"
        Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.ReadOnly = True
        Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.Size = New System.Drawing.Size(48, 23)
        Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.TabIndex = 18
        Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.TabStop = False
        Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Fase_Conexao_Secundaria
        '
        Me.Lbl_Tipo_Fase_Conexao_Secundaria.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Fase_Conexao_Secundaria.AutoSize = True
        Me.Lbl_Tipo_Fase_Conexao_Secundaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Fase_Conexao_Secundaria.Location = New System.Drawing.Point(2, 50)
        Me.Lbl_Tipo_Fase_Conexao_Secundaria.Name = "Lbl_Tipo_Fase_Conexao_Secundaria"
        Me.Lbl_Tipo_Fase_Conexao_Secundaria.Size = New System.Drawing.Size(68, 15)
        Me.Lbl_Tipo_Fase_Conexao_Secundaria.TabIndex = 10
        Me.Lbl_Tipo_Fase_Conexao_Secundaria.Text = "Secundária:"
        Me.Lbl_Tipo_Fase_Conexao_Secundaria.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Fase_Conexao_Secundaria
        '
        Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.Location = New System.Drawing.Point(429, 47)
        Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.MaxLength = 255
        Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.Name = "Txt_Ds_Tipo_Fase_Conexao_Secundaria"
        Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.ReadOnly = True
        Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.Size = New System.Drawing.Size(504, 23)
        Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.TabIndex = 19
        Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.TabStop = False
        '
        'Txt_Id_Tipo_Fase_Conexao_Secundaria
        '
        Me.Txt_Id_Tipo_Fase_Conexao_Secundaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fase_Conexao_Secundaria.Location = New System.Drawing.Point(99, 47)
        Me.Txt_Id_Tipo_Fase_Conexao_Secundaria.MaxLength = 20
        Me.Txt_Id_Tipo_Fase_Conexao_Secundaria.Name = "Txt_Id_Tipo_Fase_Conexao_Secundaria"
        Me.Txt_Id_Tipo_Fase_Conexao_Secundaria.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fase_Conexao_Secundaria.TabIndex = 11
        Me.Txt_Id_Tipo_Fase_Conexao_Secundaria.Text = "0"
        Me.Txt_Id_Tipo_Fase_Conexao_Secundaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Tipo_Fase_Conexao_Primaria
        '
        Me.Txt_Id_Tipo_Fase_Conexao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(99, 18)
        Me.Txt_Id_Tipo_Fase_Conexao_Primaria.MaxLength = 20
        Me.Txt_Id_Tipo_Fase_Conexao_Primaria.Name = "Txt_Id_Tipo_Fase_Conexao_Primaria"
        Me.Txt_Id_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fase_Conexao_Primaria.TabIndex = 1
        Me.Txt_Id_Tipo_Fase_Conexao_Primaria.Text = "0"
        Me.Txt_Id_Tipo_Fase_Conexao_Primaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Fase_Conexao_Primaria
        '
        Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(429, 18)
        Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.MaxLength = 255
        Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.Name = "Txt_Ds_Tipo_Fase_Conexao_Primaria"
        Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.ReadOnly = True
        Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(504, 23)
        Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.TabIndex = 9
        Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.TabStop = False
        '
        'Lbl_Tipo_Fase_Conexao_Primaria
        '
        Me.Lbl_Tipo_Fase_Conexao_Primaria.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Fase_Conexao_Primaria.AutoSize = True
        Me.Lbl_Tipo_Fase_Conexao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(2, 21)
        Me.Lbl_Tipo_Fase_Conexao_Primaria.Name = "Lbl_Tipo_Fase_Conexao_Primaria"
        Me.Lbl_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Tipo_Fase_Conexao_Primaria.TabIndex = 0
        Me.Lbl_Tipo_Fase_Conexao_Primaria.Text = "Primária:"
        Me.Lbl_Tipo_Fase_Conexao_Primaria.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Tipo_Fase_Conexao_Primaria
        '
        Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(375, 18)
        Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.MaxLength = 4
        Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.Name = "Txt_Sg_Tipo_Fase_Conexao_Primaria"
        Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.ReadOnly = True
        Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(48, 23)
        Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.TabIndex = 8
        Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.TabStop = False
        Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tcl_Dados_Tpg_Outros
        '
        Me.Tcl_Dados_Tpg_Outros.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Retirado)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Retirado)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Comutacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Protecao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Massa)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Massa)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Pw_Cobre)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Pw_Cobre)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Pw_Ferro)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Pw_Ferro)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Protecao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Comutacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Tipo_Comutacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Comutacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Protecao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Comutacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Protecao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Tipo_Protecao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Perdas_Trafo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Perdas_Trafo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Perdas_Trafo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Perdas_Trafo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Tipo_Instalacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Instalacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Instalacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Instalacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Manutencao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Manutencao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Qt_Fases)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Qt_Fases)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Reatancia_Sec_Ter)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_Xlt)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Movimentacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Reatancia_Pri_Ter)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Inspencao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Fabricacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Compra)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_R)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Movimentacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_Xhl)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_Xht)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Fabricacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Reatancia_Pri_Sec)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Instalacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Vl_Resistencia)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Inspencao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Vl_Impedacia)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Compra)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Instalacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_Impedancia)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Posicao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Posicao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Posicao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Situacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Situacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Posicao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Situacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Situacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Comutacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Comutacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Protecao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Comutacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Comutacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Protecao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Comutacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Perdas_Trafo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Perdas_Trafo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Perdas_Trafo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Protecao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Perdas_Trafo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Perdas_Trafo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Protecao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Protecao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Perdas_Trafo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Instalacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Instalacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Instalacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Instalacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Instalacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Instalacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Posicao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Posicao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Posicao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Posicao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Posicao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Posicao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Situacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Situacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Situacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Potencia_Aparente)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Situacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Situacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Situacao_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Outros.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Outros.Name = "Tcl_Dados_Tpg_Outros"
        Me.Tcl_Dados_Tpg_Outros.Size = New System.Drawing.Size(948, 327)
        Me.Tcl_Dados_Tpg_Outros.TabIndex = 2
        Me.Tcl_Dados_Tpg_Outros.Text = "Outros"
        '
        'Dtp_Dt_Retirado
        '
        Me.Dtp_Dt_Retirado.Enabled = False
        Me.Dtp_Dt_Retirado.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Retirado.Location = New System.Drawing.Point(656, 268)
        Me.Dtp_Dt_Retirado.Name = "Dtp_Dt_Retirado"
        Me.Dtp_Dt_Retirado.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Retirado.TabIndex = 91
        Me.Dtp_Dt_Retirado.TabStop = False
        '
        'Lbl_Dt_Retirado
        '
        Me.Lbl_Dt_Retirado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirado.AutoSize = True
        Me.Lbl_Dt_Retirado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirado.Location = New System.Drawing.Point(560, 272)
        Me.Lbl_Dt_Retirado.Name = "Lbl_Dt_Retirado"
        Me.Lbl_Dt_Retirado.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Dt_Retirado.TabIndex = 90
        Me.Lbl_Dt_Retirado.Text = "Retirado:"
        Me.Lbl_Dt_Retirado.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Massa
        '
        Me.Lbl_Massa.AutoSize = True
        Me.Lbl_Massa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Massa.Location = New System.Drawing.Point(560, 214)
        Me.Lbl_Massa.Name = "Lbl_Massa"
        Me.Lbl_Massa.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Massa.TabIndex = 86
        Me.Lbl_Massa.Text = "Massa:"
        Me.Lbl_Massa.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Pw_Cobre
        '
        Me.Lbl_Pw_Cobre.AutoSize = True
        Me.Lbl_Pw_Cobre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pw_Cobre.Location = New System.Drawing.Point(296, 214)
        Me.Lbl_Pw_Cobre.Name = "Lbl_Pw_Cobre"
        Me.Lbl_Pw_Cobre.Size = New System.Drawing.Size(97, 15)
        Me.Lbl_Pw_Cobre.TabIndex = 78
        Me.Lbl_Pw_Cobre.Text = "Perda Cobre (W):"
        Me.Lbl_Pw_Cobre.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Pw_Ferro
        '
        Me.Lbl_Pw_Ferro.AutoSize = True
        Me.Lbl_Pw_Ferro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pw_Ferro.Location = New System.Drawing.Point(7, 214)
        Me.Lbl_Pw_Ferro.Name = "Lbl_Pw_Ferro"
        Me.Lbl_Pw_Ferro.Size = New System.Drawing.Size(92, 15)
        Me.Lbl_Pw_Ferro.TabIndex = 70
        Me.Lbl_Pw_Ferro.Text = "Perda Ferro (W):"
        Me.Lbl_Pw_Ferro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Protecao
        '
        Me.Txt_Id_Tipo_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Protecao.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Tipo_Protecao.MaxLength = 20
        Me.Txt_Id_Tipo_Protecao.Name = "Txt_Id_Tipo_Protecao"
        Me.Txt_Id_Tipo_Protecao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Protecao.TabIndex = 41
        Me.Txt_Id_Tipo_Protecao.Text = "0"
        Me.Txt_Id_Tipo_Protecao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Tipo_Comutacao
        '
        Me.Txt_Id_Tipo_Comutacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Comutacao.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Tipo_Comutacao.MaxLength = 20
        Me.Txt_Id_Tipo_Comutacao.Name = "Txt_Id_Tipo_Comutacao"
        Me.Txt_Id_Tipo_Comutacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Comutacao.TabIndex = 51
        Me.Txt_Id_Tipo_Comutacao.Text = "0"
        Me.Txt_Id_Tipo_Comutacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Comutacao
        '
        Me.Txt_Sg_Tipo_Comutacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Comutacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Comutacao.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Sg_Tipo_Comutacao.MaxLength = 2
        Me.Txt_Sg_Tipo_Comutacao.Name = "Txt_Sg_Tipo_Comutacao"
        Me.Txt_Sg_Tipo_Comutacao.ReadOnly = True
        Me.Txt_Sg_Tipo_Comutacao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Tipo_Comutacao.TabIndex = 58
        Me.Txt_Sg_Tipo_Comutacao.TabStop = False
        Me.Txt_Sg_Tipo_Comutacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Comutacao
        '
        Me.Lbl_Tipo_Comutacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Comutacao.AutoSize = True
        Me.Lbl_Tipo_Comutacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Comutacao.Location = New System.Drawing.Point(7, 156)
        Me.Lbl_Tipo_Comutacao.Name = "Lbl_Tipo_Comutacao"
        Me.Lbl_Tipo_Comutacao.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Tipo_Comutacao.TabIndex = 50
        Me.Lbl_Tipo_Comutacao.Text = "Comutação:"
        Me.Lbl_Tipo_Comutacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Protecao
        '
        Me.Txt_Ds_Tipo_Protecao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Protecao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Protecao.Location = New System.Drawing.Point(419, 123)
        Me.Txt_Ds_Tipo_Protecao.MaxLength = 255
        Me.Txt_Ds_Tipo_Protecao.Name = "Txt_Ds_Tipo_Protecao"
        Me.Txt_Ds_Tipo_Protecao.ReadOnly = True
        Me.Txt_Ds_Tipo_Protecao.Size = New System.Drawing.Size(522, 23)
        Me.Txt_Ds_Tipo_Protecao.TabIndex = 49
        Me.Txt_Ds_Tipo_Protecao.TabStop = False
        '
        'Txt_Ds_Tipo_Comutacao
        '
        Me.Txt_Ds_Tipo_Comutacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Comutacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Comutacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Comutacao.Location = New System.Drawing.Point(419, 152)
        Me.Txt_Ds_Tipo_Comutacao.MaxLength = 255
        Me.Txt_Ds_Tipo_Comutacao.Name = "Txt_Ds_Tipo_Comutacao"
        Me.Txt_Ds_Tipo_Comutacao.ReadOnly = True
        Me.Txt_Ds_Tipo_Comutacao.Size = New System.Drawing.Size(522, 23)
        Me.Txt_Ds_Tipo_Comutacao.TabIndex = 59
        Me.Txt_Ds_Tipo_Comutacao.TabStop = False
        '
        'Lbl_Tipo_Protecao
        '
        Me.Lbl_Tipo_Protecao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Protecao.AutoSize = True
        Me.Lbl_Tipo_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Protecao.Location = New System.Drawing.Point(7, 126)
        Me.Lbl_Tipo_Protecao.Name = "Lbl_Tipo_Protecao"
        Me.Lbl_Tipo_Protecao.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Tipo_Protecao.TabIndex = 40
        Me.Lbl_Tipo_Protecao.Text = "Proteção:"
        Me.Lbl_Tipo_Protecao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Tipo_Protecao
        '
        Me.Txt_Sg_Tipo_Protecao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Protecao.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Sg_Tipo_Protecao.MaxLength = 2
        Me.Txt_Sg_Tipo_Protecao.Name = "Txt_Sg_Tipo_Protecao"
        Me.Txt_Sg_Tipo_Protecao.ReadOnly = True
        Me.Txt_Sg_Tipo_Protecao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Tipo_Protecao.TabIndex = 48
        Me.Txt_Sg_Tipo_Protecao.TabStop = False
        Me.Txt_Sg_Tipo_Protecao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sg_Perdas_Trafo
        '
        Me.Txt_Sg_Perdas_Trafo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Perdas_Trafo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Perdas_Trafo.Location = New System.Drawing.Point(380, 181)
        Me.Txt_Sg_Perdas_Trafo.MaxLength = 10
        Me.Txt_Sg_Perdas_Trafo.Name = "Txt_Sg_Perdas_Trafo"
        Me.Txt_Sg_Perdas_Trafo.ReadOnly = True
        Me.Txt_Sg_Perdas_Trafo.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Perdas_Trafo.TabIndex = 68
        Me.Txt_Sg_Perdas_Trafo.TabStop = False
        Me.Txt_Sg_Perdas_Trafo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
