Partial Class Frm_Cadastro_Ramal_Ligacao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(957, 234)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        Me.Txt_Distancia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Distancia.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Distancia.MaxLength = 17
        Me.Txt_Distancia.Name = "Txt_Distancia"
        Me.Txt_Distancia.ReadOnly = True
        Me.Txt_Distancia.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Distancia.TabIndex = 77
        Me.Txt_Distancia.TabStop = False
        Me.Txt_Distancia.Text = "0,00000"
        Me.Txt_Distancia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Lbl_Distancia.AutoSize = True
        Me.Lbl_Distancia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Distancia.Location = New System.Drawing.Point(7, 156)
        Me.Lbl_Distancia.Name = "Lbl_Distancia"
        Me.Lbl_Distancia.Size = New System.Drawing.Size(75, 15)
        Me.Lbl_Distancia.TabIndex = 76
        Me.Lbl_Distancia.Text = "Distância XY:"
        Me.Lbl_Distancia.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Lbl_Vl_Total_Kg_Neutro.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Neutro.Location = New System.Drawing.Point(242, 127)
        Me.Lbl_Vl_Total_Kg_Neutro.Name = "Lbl_Vl_Total_Kg_Neutro"
        Me.Lbl_Vl_Total_Kg_Neutro.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Vl_Total_Kg_Neutro.TabIndex = 40
        Me.Lbl_Vl_Total_Kg_Neutro.Text = "Neutro(Kg):"
        Me.Lbl_Vl_Total_Kg_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Vl_Total_Kg_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Neutro.Location = New System.Drawing.Point(317, 123)
        Me.Txt_Vl_Total_Kg_Neutro.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Neutro.Name = "Txt_Vl_Total_Kg_Neutro"
        Me.Txt_Vl_Total_Kg_Neutro.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Neutro.Size = New System.Drawing.Size(99, 23)
        Me.Txt_Vl_Total_Kg_Neutro.TabIndex = 41
        Me.Txt_Vl_Total_Kg_Neutro.TabStop = False
        Me.Txt_Vl_Total_Kg_Neutro.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Lbl_Vl_Total_Kg_Fase.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Fase.Location = New System.Drawing.Point(242, 98)
        Me.Lbl_Vl_Total_Kg_Fase.Name = "Lbl_Vl_Total_Kg_Fase"
        Me.Lbl_Vl_Total_Kg_Fase.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Vl_Total_Kg_Fase.TabIndex = 38
        Me.Lbl_Vl_Total_Kg_Fase.Text = "Fase(Kg):"
        Me.Lbl_Vl_Total_Kg_Fase.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Vl_Total_Kg_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Fase.Location = New System.Drawing.Point(317, 94)
        Me.Txt_Vl_Total_Kg_Fase.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Fase.Name = "Txt_Vl_Total_Kg_Fase"
        Me.Txt_Vl_Total_Kg_Fase.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Fase.Size = New System.Drawing.Size(99, 23)
        Me.Txt_Vl_Total_Kg_Fase.TabIndex = 39
        Me.Txt_Vl_Total_Kg_Fase.TabStop = False
        Me.Txt_Vl_Total_Kg_Fase.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Lbl_Vl_Total_Comprimento.AutoSize = True
        Me.Lbl_Vl_Total_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Comprimento.Location = New System.Drawing.Point(7, 127)
        Me.Lbl_Vl_Total_Comprimento.Name = "Lbl_Vl_Total_Comprimento"
        Me.Lbl_Vl_Total_Comprimento.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Vl_Total_Comprimento.TabIndex = 36
        Me.Lbl_Vl_Total_Comprimento.Text = "Comp.Total:"
        Me.Lbl_Vl_Total_Comprimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Vl_Total_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Comprimento.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Vl_Total_Comprimento.MaxLength = 17
        Me.Txt_Vl_Total_Comprimento.Name = "Txt_Vl_Total_Comprimento"
        Me.Txt_Vl_Total_Comprimento.ReadOnly = True
        Me.Txt_Vl_Total_Comprimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Total_Comprimento.TabIndex = 37
        Me.Txt_Vl_Total_Comprimento.TabStop = False
        Me.Txt_Vl_Total_Comprimento.Text = "0,00"
        Me.Txt_Vl_Total_Comprimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Sg_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Instalacao.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Tipo_Instalacao.MaxLength = 15
        Me.Txt_Sg_Tipo_Instalacao.Name = "Txt_Sg_Tipo_Instalacao"
        Me.Txt_Sg_Tipo_Instalacao.ReadOnly = True
        Me.Txt_Sg_Tipo_Instalacao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Instalacao.TabIndex = 28
        Me.Txt_Sg_Tipo_Instalacao.TabStop = False
        Me.Txt_Sg_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Tipo_Instalacao.AutoSize = True
        Me.Lbl_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Instalacao.Location = New System.Drawing.Point(7, 69)
        Me.Lbl_Tipo_Instalacao.Name = "Lbl_Tipo_Instalacao"
        Me.Lbl_Tipo_Instalacao.Size = New System.Drawing.Size(89, 15)
        Me.Lbl_Tipo_Instalacao.TabIndex = 20
        Me.Lbl_Tipo_Instalacao.Text = "Tipo Instalação:"
        Me.Lbl_Tipo_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Tipo_Instalacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Instalacao.Location = New System.Drawing.Point(487, 65)
        Me.Txt_Ds_Tipo_Instalacao.MaxLength = 255
        Me.Txt_Ds_Tipo_Instalacao.Name = "Txt_Ds_Tipo_Instalacao"
        Me.Txt_Ds_Tipo_Instalacao.ReadOnly = True
        Me.Txt_Ds_Tipo_Instalacao.Size = New System.Drawing.Size(465, 23)
        Me.Txt_Ds_Tipo_Instalacao.TabIndex = 29
        Me.Txt_Ds_Tipo_Instalacao.TabStop = False
        Me.Txt_Id_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Instalacao.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Tipo_Instalacao.MaxLength = 20
        Me.Txt_Id_Tipo_Instalacao.Name = "Txt_Id_Tipo_Instalacao"
        Me.Txt_Id_Tipo_Instalacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Instalacao.TabIndex = 21
        Me.Txt_Id_Tipo_Instalacao.Text = "0"
        Me.Txt_Id_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Sg_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fases_Polos.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Tipo_Fases_Polos.MaxLength = 1
        Me.Txt_Sg_Tipo_Fases_Polos.Name = "Txt_Sg_Tipo_Fases_Polos"
        Me.Txt_Sg_Tipo_Fases_Polos.ReadOnly = True
        Me.Txt_Sg_Tipo_Fases_Polos.Size = New System.Drawing.Size(48, 23)
        Me.Txt_Sg_Tipo_Fases_Polos.TabIndex = 18
        Me.Txt_Sg_Tipo_Fases_Polos.TabStop = False
        Me.Txt_Sg_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Tipo_Fases_Polos.AutoSize = True
        Me.Lbl_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Fases_Polos.Location = New System.Drawing.Point(7, 40)
        Me.Lbl_Tipo_Fases_Polos.Name = "Lbl_Tipo_Fases_Polos"
        Me.Lbl_Tipo_Fases_Polos.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Tipo_Fases_Polos.TabIndex = 10
        Me.Lbl_Tipo_Fases_Polos.Text = "Fases/Polos:"
        Me.Lbl_Tipo_Fases_Polos.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Tipo_Fases_Polos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fases_Polos.Location = New System.Drawing.Point(434, 36)
        Me.Txt_Ds_Tipo_Fases_Polos.MaxLength = 255
        Me.Txt_Ds_Tipo_Fases_Polos.Name = "Txt_Ds_Tipo_Fases_Polos"
        Me.Txt_Ds_Tipo_Fases_Polos.ReadOnly = True
        Me.Txt_Ds_Tipo_Fases_Polos.Size = New System.Drawing.Size(518, 23)
        Me.Txt_Ds_Tipo_Fases_Polos.TabIndex = 19
        Me.Txt_Ds_Tipo_Fases_Polos.TabStop = False
        Me.Txt_Id_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fases_Polos.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Tipo_Fases_Polos.MaxLength = 20
        Me.Txt_Id_Tipo_Fases_Polos.Name = "Txt_Id_Tipo_Fases_Polos"
        Me.Txt_Id_Tipo_Fases_Polos.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fases_Polos.TabIndex = 11
        Me.Txt_Id_Tipo_Fases_Polos.Text = "0"
        Me.Txt_Id_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Lbl_Dt_Retirado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirado.AutoSize = True
        Me.Lbl_Dt_Retirado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirado.Location = New System.Drawing.Point(789, 127)
        Me.Lbl_Dt_Retirado.Name = "Lbl_Dt_Retirado"
        Me.Lbl_Dt_Retirado.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Dt_Retirado.TabIndex = 44
        Me.Lbl_Dt_Retirado.Text = "Retirado:"
        Me.Lbl_Dt_Retirado.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Lbl_Vl_Comprimento.AutoSize = True
        Me.Lbl_Vl_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Comprimento.Location = New System.Drawing.Point(7, 98)
        Me.Lbl_Vl_Comprimento.Name = "Lbl_Vl_Comprimento"
        Me.Lbl_Vl_Comprimento.Size = New System.Drawing.Size(85, 15)
        Me.Lbl_Vl_Comprimento.TabIndex = 30
        Me.Lbl_Vl_Comprimento.Text = "Comprimento:"
        Me.Lbl_Vl_Comprimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Lbl_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao.AutoSize = True
        Me.Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao.Location = New System.Drawing.Point(780, 98)
        Me.Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
        Me.Lbl_Dt_Instalacao.Size = New System.Drawing.Size(63, 15)
        Me.Lbl_Dt_Instalacao.TabIndex = 42
        Me.Lbl_Dt_Instalacao.Text = "Instalação:"
        Me.Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Dtp_Dt_Retirado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Retirado.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Retirado.Location = New System.Drawing.Point(849, 123)
        Me.Dtp_Dt_Retirado.Name = "Dtp_Dt_Retirado"
        Me.Dtp_Dt_Retirado.ShowCheckBox = True
        Me.Dtp_Dt_Retirado.Size = New System.Drawing.Size(103, 23)
        Me.Dtp_Dt_Retirado.TabIndex = 45
        Me.Dtp_Dt_Retirado.TabStop = False
        Me.Dtp_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Instalacao.Location = New System.Drawing.Point(849, 94)
        Me.Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
        Me.Dtp_Dt_Instalacao.ShowCheckBox = True
        Me.Dtp_Dt_Instalacao.Size = New System.Drawing.Size(103, 23)
        Me.Dtp_Dt_Instalacao.TabIndex = 43
        Me.Dtp_Dt_Instalacao.TabStop = False
        Me.Txt_Vl_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Comprimento.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Vl_Comprimento.MaxLength = 17
        Me.Txt_Vl_Comprimento.Name = "Txt_Vl_Comprimento"
        Me.Txt_Vl_Comprimento.ReadOnly = True
        Me.Txt_Vl_Comprimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Comprimento.TabIndex = 31
        Me.Txt_Vl_Comprimento.TabStop = False
        Me.Txt_Vl_Comprimento.Text = "0,00"
        Me.Txt_Vl_Comprimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qt_Fases.Location = New System.Drawing.Point(899, 7)
        Me.Txt_Qt_Fases.MaxLength = 1
        Me.Txt_Qt_Fases.Name = "Txt_Qt_Fases"
        Me.Txt_Qt_Fases.ReadOnly = True
        Me.Txt_Qt_Fases.Size = New System.Drawing.Size(53, 23)
        Me.Txt_Qt_Fases.TabIndex = 35
        Me.Txt_Qt_Fases.TabStop = False
        Me.Txt_Qt_Fases.Text = "0"
        Me.Txt_Qt_Fases.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Lbl_Qt_Fases.AutoSize = True
        Me.Lbl_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases.Location = New System.Drawing.Point(861, 11)
        Me.Lbl_Qt_Fases.Name = "Lbl_Qt_Fases"
        Me.Lbl_Qt_Fases.Size = New System.Drawing.Size(38, 15)
        Me.Lbl_Qt_Fases.TabIndex = 34
        Me.Lbl_Qt_Fases.Text = "Fases:"
        Me.Lbl_Qt_Fases.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Qt_Fios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qt_Fios.Location = New System.Drawing.Point(808, 7)
        Me.Txt_Qt_Fios.MaxLength = 1
        Me.Txt_Qt_Fios.Name = "Txt_Qt_Fios"
        Me.Txt_Qt_Fios.ReadOnly = True
        Me.Txt_Qt_Fios.Size = New System.Drawing.Size(53, 23)
        Me.Txt_Qt_Fios.TabIndex = 33
        Me.Txt_Qt_Fios.TabStop = False
        Me.Txt_Qt_Fios.Text = "0"
        Me.Txt_Qt_Fios.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Lbl_Qt_Fios.AutoSize = True
        Me.Lbl_Qt_Fios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fios.Location = New System.Drawing.Point(777, 11)
        Me.Lbl_Qt_Fios.Name = "Lbl_Qt_Fios"
        Me.Lbl_Qt_Fios.Size = New System.Drawing.Size(31, 15)
        Me.Lbl_Qt_Fios.TabIndex = 32
        Me.Lbl_Qt_Fios.Text = "Fios:"
        Me.Lbl_Qt_Fios.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Sg_Tipo_Fase_Conexao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fase_Conexao.Location = New System.Drawing.Point(381, 7)
        Me.Txt_Sg_Tipo_Fase_Conexao.MaxLength = 4
        Me.Txt_Sg_Tipo_Fase_Conexao.Name = "Txt_Sg_Tipo_Fase_Conexao"
        Me.Txt_Sg_Tipo_Fase_Conexao.ReadOnly = True
        Me.Txt_Sg_Tipo_Fase_Conexao.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Fase_Conexao.TabIndex = 8
        Me.Txt_Sg_Tipo_Fase_Conexao.TabStop = False
        Me.Txt_Sg_Tipo_Fase_Conexao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Tipo_Fase_Conexao.AutoSize = True
        Me.Lbl_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Fase_Conexao.Location = New System.Drawing.Point(8, 11)
        Me.Lbl_Tipo_Fase_Conexao.Name = "Lbl_Tipo_Fase_Conexao"
        Me.Lbl_Tipo_Fase_Conexao.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_Tipo_Fase_Conexao.TabIndex = 0
        Me.Lbl_Tipo_Fase_Conexao.Text = "Fase Conexão:"
        Me.Lbl_Tipo_Fase_Conexao.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Tipo_Fase_Conexao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Fase_Conexao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fase_Conexao.Location = New System.Drawing.Point(430, 7)
        Me.Txt_Ds_Tipo_Fase_Conexao.MaxLength = 255
        Me.Txt_Ds_Tipo_Fase_Conexao.Name = "Txt_Ds_Tipo_Fase_Conexao"
        Me.Txt_Ds_Tipo_Fase_Conexao.ReadOnly = True
        Me.Txt_Ds_Tipo_Fase_Conexao.Size = New System.Drawing.Size(342, 23)
        Me.Txt_Ds_Tipo_Fase_Conexao.TabIndex = 9
        Me.Txt_Ds_Tipo_Fase_Conexao.TabStop = False
        Me.Txt_Id_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fase_Conexao.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Tipo_Fase_Conexao.MaxLength = 20
        Me.Txt_Id_Tipo_Fase_Conexao.Name = "Txt_Id_Tipo_Fase_Conexao"
        Me.Txt_Id_Tipo_Fase_Conexao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fase_Conexao.TabIndex = 1
        Me.Txt_Id_Tipo_Fase_Conexao.Text = "0"
        Me.Txt_Id_Tipo_Fase_Conexao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Tcl_Dados_Tpg_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Vl_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Ds_Tipo_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Ds_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Id_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Tcl_Dados_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Sg_Tipo_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Id_Tipo_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Id_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Ds_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Lbl_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Txt_Sg_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Btn_Reg_Ult_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Btn_Localiza_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Btn_Reg_Pri_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Btn_Reg_Prox_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Btn_Cadastro_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Controls.Add(Me.Btn_Reg_Ant_Segmento_Condutor)
        Me.Tcl_Dados_Tpg_Condutor.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Condutor.Name = "Tcl_Dados_Tpg_Condutor"
        Me.Tcl_Dados_Tpg_Condutor.Size = New System.Drawing.Size(957, 234)
        Me.Tcl_Dados_Tpg_Condutor.TabIndex = 1
        Me.Tcl_Dados_Tpg_Condutor.Text = "Condutor"
        Me.Txt_Vl_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(659, 36)
        Me.Txt_Vl_Tipo_Classe_Tensao.MaxLength = 18
        Me.Txt_Vl_Tipo_Classe_Tensao.Name = "Txt_Vl_Tipo_Classe_Tensao"
        Me.Txt_Vl_Tipo_Classe_Tensao.ReadOnly = True
        Me.Txt_Vl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Vl_Tipo_Classe_Tensao.TabIndex = 15
        Me.Txt_Vl_Tipo_Classe_Tensao.TabStop = False
        Me.Txt_Vl_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt_Vl_Tipo_Classe_Tensao.Visible = False
        Me.Txt_Ds_Tipo_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Condutor.Enabled = False
        Me.Txt_Ds_Tipo_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Condutor.Location = New System.Drawing.Point(886, 36)
        Me.Txt_Ds_Tipo_Condutor.MaxLength = 255
        Me.Txt_Ds_Tipo_Condutor.Name = "Txt_Ds_Tipo_Condutor"
        Me.Txt_Ds_Tipo_Condutor.Size = New System.Drawing.Size(66, 23)
        Me.Txt_Ds_Tipo_Condutor.TabIndex = 9
        Me.Txt_Ds_Tipo_Condutor.TabStop = False
        Me.Txt_Ds_Tipo_Condutor.Text = "Condutor"
        Me.Txt_Ds_Tipo_Condutor.Visible = False
        Me.Txt_Ds_Tipo_Classe_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Classe_Tensao.Location = New System.Drawing.Point(709, 36)
        Me.Txt_Ds_Tipo_Classe_Tensao.MaxLength = 255
        Me.Txt_Ds_Tipo_Classe_Tensao.Name = "Txt_Ds_Tipo_Classe_Tensao"
        Me.Txt_Ds_Tipo_Classe_Tensao.ReadOnly = True
        Me.Txt_Ds_Tipo_Classe_Tensao.Size = New System.Drawing.Size(66, 23)
        Me.Txt_Ds_Tipo_Classe_Tensao.TabIndex = 16
        Me.Txt_Ds_Tipo_Classe_Tensao.TabStop = False
        Me.Txt_Ds_Tipo_Classe_Tensao.Visible = False
        Me.Txt_Id_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Classe_Tensao.Location = New System.Drawing.Point(604, 36)
        Me.Txt_Id_Tipo_Classe_Tensao.MaxLength = 20
        Me.Txt_Id_Tipo_Classe_Tensao.Name = "Txt_Id_Tipo_Classe_Tensao"
        Me.Txt_Id_Tipo_Classe_Tensao.ReadOnly = True
        Me.Txt_Id_Tipo_Classe_Tensao.Size = New System.Drawing.Size(49, 23)
        Me.Txt_Id_Tipo_Classe_Tensao.TabIndex = 14
        Me.Txt_Id_Tipo_Classe_Tensao.TabStop = False
        Me.Txt_Id_Tipo_Classe_Tensao.Text = "0"
        Me.Txt_Id_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Tipo_Classe_Tensao.Visible = False
        Me.Tcl_Dados_Condutor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tcl_Dados_Condutor.Controls.Add(Me.Tcl_Dados_Condutor_Tpg_Material)
        Me.Tcl_Dados_Condutor.Controls.Add(Me.Tcl_Dados_Condutor_Tpg_Isolacao)
        Me.Tcl_Dados_Condutor.Controls.Add(Me.Tcl_Dados_Condutor_Tpg_Bitola)
        Me.Tcl_Dados_Condutor.Controls.Add(Me.Tcl_Dados_Condutor_Tpg_Outros)
        Me.Tcl_Dados_Condutor.Location = New System.Drawing.Point(10, 65)
        Me.Tcl_Dados_Condutor.Name = "Tcl_Dados_Condutor"
        Me.Tcl_Dados_Condutor.SelectedIndex = 0
        Me.Tcl_Dados_Condutor.Size = New System.Drawing.Size(942, 166)
        Me.Tcl_Dados_Condutor.TabIndex = 10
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
        Me.Tcl_Dados_Condutor_Tpg_Material.Size = New System.Drawing.Size(934, 138)
        Me.Tcl_Dados_Condutor_Tpg_Material.TabIndex = 0
        Me.Tcl_Dados_Condutor_Tpg_Material.Text = "Material"
        Me.Txt_Sg_Condutor_Material_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Material_Neutro.Location = New System.Drawing.Point(197, 93)
        Me.Txt_Sg_Condutor_Material_Neutro.MaxLength = 3
        Me.Txt_Sg_Condutor_Material_Neutro.Name = "Txt_Sg_Condutor_Material_Neutro"
        Me.Txt_Sg_Condutor_Material_Neutro.ReadOnly = True
        Me.Txt_Sg_Condutor_Material_Neutro.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Material_Neutro.TabIndex = 14
        Me.Txt_Sg_Condutor_Material_Neutro.TabStop = False
        Me.Txt_Sg_Condutor_Material_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Condutor_Material_Neutro.AutoSize = True
        Me.Lbl_Condutor_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Material_Neutro.Location = New System.Drawing.Point(8, 96)
        Me.Lbl_Condutor_Material_Neutro.Name = "Lbl_Condutor_Material_Neutro"
        Me.Lbl_Condutor_Material_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Condutor_Material_Neutro.TabIndex = 12
        Me.Lbl_Condutor_Material_Neutro.Text = "Neutro:"
        Me.Lbl_Condutor_Material_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Condutor_Material_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Material_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Material_Neutro.Location = New System.Drawing.Point(247, 93)
        Me.Txt_Ds_Condutor_Material_Neutro.MaxLength = 255
        Me.Txt_Ds_Condutor_Material_Neutro.Name = "Txt_Ds_Condutor_Material_Neutro"
        Me.Txt_Ds_Condutor_Material_Neutro.ReadOnly = True
        Me.Txt_Ds_Condutor_Material_Neutro.Size = New System.Drawing.Size(681, 23)
        Me.Txt_Ds_Condutor_Material_Neutro.TabIndex = 15
        Me.Txt_Ds_Condutor_Material_Neutro.TabStop = False
        Me.Txt_Id_Condutor_Material_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Material_Neutro.Location = New System.Drawing.Point(61, 93)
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
        Me.Txt_Sg_Condutor_Material_Fase_3.Location = New System.Drawing.Point(197, 64)
        Me.Txt_Sg_Condutor_Material_Fase_3.MaxLength = 3
        Me.Txt_Sg_Condutor_Material_Fase_3.Name = "Txt_Sg_Condutor_Material_Fase_3"
        Me.Txt_Sg_Condutor_Material_Fase_3.ReadOnly = True
        Me.Txt_Sg_Condutor_Material_Fase_3.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Material_Fase_3.TabIndex = 10
        Me.Txt_Sg_Condutor_Material_Fase_3.TabStop = False
        Me.Txt_Sg_Condutor_Material_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Condutor_Material_Fase_3.AutoSize = True
        Me.Lbl_Condutor_Material_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Material_Fase_3.Location = New System.Drawing.Point(8, 67)
        Me.Lbl_Condutor_Material_Fase_3.Name = "Lbl_Condutor_Material_Fase_3"
        Me.Lbl_Condutor_Material_Fase_3.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Material_Fase_3.TabIndex = 8
        Me.Lbl_Condutor_Material_Fase_3.Text = "Fase 3:"
        Me.Lbl_Condutor_Material_Fase_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Condutor_Material_Fase_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Material_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Material_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Material_Fase_3.Location = New System.Drawing.Point(247, 64)
        Me.Txt_Ds_Condutor_Material_Fase_3.MaxLength = 255
        Me.Txt_Ds_Condutor_Material_Fase_3.Name = "Txt_Ds_Condutor_Material_Fase_3"
        Me.Txt_Ds_Condutor_Material_Fase_3.ReadOnly = True
        Me.Txt_Ds_Condutor_Material_Fase_3.Size = New System.Drawing.Size(681, 23)
        Me.Txt_Ds_Condutor_Material_Fase_3.TabIndex = 11
        Me.Txt_Ds_Condutor_Material_Fase_3.TabStop = False
        Me.Txt_Id_Condutor_Material_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Material_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Material_Fase_3.Location = New System.Drawing.Point(61, 64)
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
        Me.Txt_Sg_Condutor_Material_Fase_2.Location = New System.Drawing.Point(197, 35)
        Me.Txt_Sg_Condutor_Material_Fase_2.MaxLength = 3
        Me.Txt_Sg_Condutor_Material_Fase_2.Name = "Txt_Sg_Condutor_Material_Fase_2"
        Me.Txt_Sg_Condutor_Material_Fase_2.ReadOnly = True
        Me.Txt_Sg_Condutor_Material_Fase_2.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Material_Fase_2.TabIndex = 6
        Me.Txt_Sg_Condutor_Material_Fase_2.TabStop = False
        Me.Txt_Sg_Condutor_Material_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Condutor_Material_Fase_2.AutoSize = True
        Me.Lbl_Condutor_Material_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Material_Fase_2.Location = New System.Drawing.Point(8, 38)
        Me.Lbl_Condutor_Material_Fase_2.Name = "Lbl_Condutor_Material_Fase_2"
        Me.Lbl_Condutor_Material_Fase_2.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Material_Fase_2.TabIndex = 4
        Me.Lbl_Condutor_Material_Fase_2.Text = "Fase 2:"
        Me.Lbl_Condutor_Material_Fase_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Condutor_Material_Fase_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Material_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Material_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Material_Fase_2.Location = New System.Drawing.Point(247, 35)
        Me.Txt_Ds_Condutor_Material_Fase_2.MaxLength = 255
        Me.Txt_Ds_Condutor_Material_Fase_2.Name = "Txt_Ds_Condutor_Material_Fase_2"
        Me.Txt_Ds_Condutor_Material_Fase_2.ReadOnly = True
        Me.Txt_Ds_Condutor_Material_Fase_2.Size = New System.Drawing.Size(681, 23)
        Me.Txt_Ds_Condutor_Material_Fase_2.TabIndex = 7
        Me.Txt_Ds_Condutor_Material_Fase_2.TabStop = False
        Me.Txt_Id_Condutor_Material_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Material_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Material_Fase_2.Location = New System.Drawing.Point(61, 35)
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
        Me.Txt_Sg_Condutor_Material_Fase_1.Location = New System.Drawing.Point(197, 6)
        Me.Txt_Sg_Condutor_Material_Fase_1.MaxLength = 3
        Me.Txt_Sg_Condutor_Material_Fase_1.Name = "Txt_Sg_Condutor_Material_Fase_1"
        Me.Txt_Sg_Condutor_Material_Fase_1.ReadOnly = True
        Me.Txt_Sg_Condutor_Material_Fase_1.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Material_Fase_1.TabIndex = 2
        Me.Txt_Sg_Condutor_Material_Fase_1.TabStop = False
        Me.Txt_Sg_Condutor_Material_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Condutor_Material_Fase_1.AutoSize = True
        Me.Lbl_Condutor_Material_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Material_Fase_1.Location = New System.Drawing.Point(8, 9)
        Me.Lbl_Condutor_Material_Fase_1.Name = "Lbl_Condutor_Material_Fase_1"
        Me.Lbl_Condutor_Material_Fase_1.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Material_Fase_1.TabIndex = 0
        Me.Lbl_Condutor_Material_Fase_1.Text = "Fase 1:"
        Me.Lbl_Condutor_Material_Fase_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Condutor_Material_Fase_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Material_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Material_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Material_Fase_1.Location = New System.Drawing.Point(247, 6)
        Me.Txt_Ds_Condutor_Material_Fase_1.MaxLength = 255
        Me.Txt_Ds_Condutor_Material_Fase_1.Name = "Txt_Ds_Condutor_Material_Fase_1"
        Me.Txt_Ds_Condutor_Material_Fase_1.ReadOnly = True
        Me.Txt_Ds_Condutor_Material_Fase_1.Size = New System.Drawing.Size(681, 23)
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
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Size = New System.Drawing.Size(934, 138)
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.TabIndex = 1
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.Text = "Isolação"
        Me.Txt_Sg_Condutor_Isolacao_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(197, 93)
        Me.Txt_Sg_Condutor_Isolacao_Neutro.MaxLength = 3
        Me.Txt_Sg_Condutor_Isolacao_Neutro.Name = "Txt_Sg_Condutor_Isolacao_Neutro"
        Me.Txt_Sg_Condutor_Isolacao_Neutro.ReadOnly = True
        Me.Txt_Sg_Condutor_Isolacao_Neutro.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Isolacao_Neutro.TabIndex = 14
        Me.Txt_Sg_Condutor_Isolacao_Neutro.TabStop = False
        Me.Txt_Sg_Condutor_Isolacao_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Condutor_Isolacao_Neutro.AutoSize = True
        Me.Lbl_Condutor_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(8, 96)
        Me.Lbl_Condutor_Isolacao_Neutro.Name = "Lbl_Condutor_Isolacao_Neutro"
        Me.Lbl_Condutor_Isolacao_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Condutor_Isolacao_Neutro.TabIndex = 12
        Me.Lbl_Condutor_Isolacao_Neutro.Text = "Neutro:"
        Me.Lbl_Condutor_Isolacao_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Isolacao_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(247, 93)
        Me.Txt_Ds_Condutor_Isolacao_Neutro.MaxLength = 255
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Name = "Txt_Ds_Condutor_Isolacao_Neutro"
        Me.Txt_Ds_Condutor_Isolacao_Neutro.ReadOnly = True
        Me.Txt_Ds_Condutor_Isolacao_Neutro.Size = New System.Drawing.Size(681, 23)
        Me.Txt_Ds_Condutor_Isolacao_Neutro.TabIndex = 15
        Me.Txt_Ds_Condutor_Isolacao_Neutro.TabStop = False
        Me.Txt_Id_Condutor_Isolacao_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Isolacao_Neutro.Location = New System.Drawing.Point(61, 93)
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
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(197, 64)
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.MaxLength = 3
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.Name = "Txt_Sg_Condutor_Isolacao_Fase_3"
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.ReadOnly = True
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(44, 23)
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.TabIndex = 10
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.TabStop = False
        Me.Txt_Sg_Condutor_Isolacao_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Condutor_Isolacao_Fase_3.AutoSize = True
        Me.Lbl_Condutor_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(8, 67)
        Me.Lbl_Condutor_Isolacao_Fase_3.Name = "Lbl_Condutor_Isolacao_Fase_3"
        Me.Lbl_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Isolacao_Fase_3.TabIndex = 8
        Me.Lbl_Condutor_Isolacao_Fase_3.Text = "Fase 3:"
        Me.Lbl_Condutor_Isolacao_Fase_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(247, 64)
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.MaxLength = 255
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Name = "Txt_Ds_Condutor_Isolacao_Fase_3"
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.ReadOnly = True
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.Size = New System.Drawing.Size(681, 23)
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.TabIndex = 11
        Me.Txt_Ds_Condutor_Isolacao_Fase_3.TabStop = False
        Me.Txt_Id_Condutor_Isolacao_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Isolacao_Fase_3.Location = New System.Drawing.Point(61, 64)
        Me.Txt_Id_Condutor_Isolacao_Fase_3.MaxLength = 20
    End Sub
End Class
