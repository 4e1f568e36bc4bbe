Partial Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

    'OBS.: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Eq_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Material_Almox)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Eq_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Eq_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Material_Almox)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Eq_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Material_Almox)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Material_Almox)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Eq_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Material_Almox)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Eq_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Material_Almox)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Eq_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Eq_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Classe_Tensao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Tap)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Tap)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Tap)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Tap)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Tap)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Tipo_Tap)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Tap)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Tap)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Tap)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Tap)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Ligacao_Ventilacao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Ligacao_Ventilacao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Ligacao_Ventilacao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Ligacao_Ventilacao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Ligacao_Ventilacao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Ligacao_Ventilacao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Ligacao_Ventilacao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Ligacao_Ventilacao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Ligacao_Interna_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Ligacao_Ventilacao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Ligacao_Interna_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Ligacao_Ventilacao)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Ligacao_Nucleo)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Ligacao_Interna_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Ligacao_Nucleo)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Ligacao_Interna_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Ligacao_Interna_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Ligacao_Interna_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Ligacao_Nucleo)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Ligacao_Nucleo)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Ligacao_Nucleo)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Ligacao_Nucleo)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Ligacao_Nucleo)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Ligacao_Nucleo)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Ligacao_Nucleo)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Ligacao_Nucleo)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Ligacao_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Ligacao_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Ligacao_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Ligacao_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Ligacao_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Ligacao_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Ligacao_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Ligacao_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Ligacao_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Ligacao_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Un_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Un_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Un_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Un_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Un_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_In_Un_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Un_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Un_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Un_Transformador)
        Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Un_Transformador)
        Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(948, 327)
        Tcl_Dados_Tpg_Principal.TabIndex = 0
        Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Txt_Sg_Tipo_Eq_Transformador
        '
        Me.Txt_Sg_Tipo_Eq_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Eq_Transformador.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Tipo_Eq_Transformador.MaxLength = 12
        Me.Txt_Sg_Tipo_Eq_Transformador.Name = "Txt_Sg_Tipo_Eq_Transformador"
        Me.Txt_Sg_Tipo_Eq_Transformador.ReadOnly = True
        Me.Txt_Sg_Tipo_Eq_Transformador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Eq_Transformador.TabIndex = 18
        Me.Txt_Sg_Tipo_Eq_Transformador.TabStop = False
        Me.Txt_Sg_Tipo_Eq_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Material_Almox
        '
        Me.Txt_Id_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox.Location = New System.Drawing.Point(104, 268)
        Me.Txt_Id_Material_Almox.MaxLength = 20
        Me.Txt_Id_Material_Almox.Name = "Txt_Id_Material_Almox"
        Me.Txt_Id_Material_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox.TabIndex = 91
        Me.Txt_Id_Material_Almox.Text = "0"
        Me.Txt_Id_Material_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Eq_Transformador
        '
        Me.Lbl_Tipo_Eq_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Eq_Transformador.AutoSize = True
        Me.Lbl_Tipo_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Eq_Transformador.Location = New System.Drawing.Point(7, 40)
        Me.Lbl_Tipo_Eq_Transformador.Name = "Lbl_Tipo_Eq_Transformador"
        Me.Lbl_Tipo_Eq_Transformador.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Eq_Transformador.TabIndex = 10
        Me.Lbl_Tipo_Eq_Transformador.Text = "Tipo:"
        Me.Lbl_Tipo_Eq_Transformador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Material_Almox
        '
        Me.Lbl_Material_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Material_Almox.AutoSize = True
        Me.Lbl_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox.Location = New System.Drawing.Point(7, 272)
        Me.Lbl_Material_Almox.Name = "Lbl_Material_Almox"
        Me.Lbl_Material_Almox.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Material_Almox.TabIndex = 90
        Me.Lbl_Material_Almox.Text = "Cód. Almox:"
        Me.Lbl_Material_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Eq_Transformador
        '
        Me.Txt_Ds_Tipo_Eq_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Eq_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Eq_Transformador.Location = New System.Drawing.Point(487, 36)
        Me.Txt_Ds_Tipo_Eq_Transformador.MaxLength = 255
        Me.Txt_Ds_Tipo_Eq_Transformador.Name = "Txt_Ds_Tipo_Eq_Transformador"
        Me.Txt_Ds_Tipo_Eq_Transformador.ReadOnly = True
        Me.Txt_Ds_Tipo_Eq_Transformador.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Tipo_Eq_Transformador.TabIndex = 19
        Me.Txt_Ds_Tipo_Eq_Transformador.TabStop = False
        '
        'Txt_Ds_Material_Almox
        '
        Me.Txt_Ds_Material_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox.Location = New System.Drawing.Point(357, 268)
        Me.Txt_Ds_Material_Almox.MaxLength = 255
        Me.Txt_Ds_Material_Almox.Name = "Txt_Ds_Material_Almox"
        Me.Txt_Ds_Material_Almox.ReadOnly = True
        Me.Txt_Ds_Material_Almox.Size = New System.Drawing.Size(584, 23)
        Me.Txt_Ds_Material_Almox.TabIndex = 97
        Me.Txt_Ds_Material_Almox.TabStop = False
        '
        'Txt_Sg_Tipo_Transformador
        '
        Me.Txt_Sg_Tipo_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Transformador.Location = New System.Drawing.Point(380, 239)
        Me.Txt_Sg_Tipo_Transformador.MaxLength = 2
        Me.Txt_Sg_Tipo_Transformador.Name = "Txt_Sg_Tipo_Transformador"
        Me.Txt_Sg_Tipo_Transformador.ReadOnly = True
        Me.Txt_Sg_Tipo_Transformador.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Tipo_Transformador.TabIndex = 88
        Me.Txt_Sg_Tipo_Transformador.TabStop = False
        Me.Txt_Sg_Tipo_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Tipo_Eq_Transformador
        '
        Me.Txt_Id_Tipo_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Eq_Transformador.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Tipo_Eq_Transformador.MaxLength = 20
        Me.Txt_Id_Tipo_Eq_Transformador.Name = "Txt_Id_Tipo_Eq_Transformador"
        Me.Txt_Id_Tipo_Eq_Transformador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Eq_Transformador.TabIndex = 11
        Me.Txt_Id_Tipo_Eq_Transformador.Text = "0"
        Me.Txt_Id_Tipo_Eq_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Transformador
        '
        Me.Lbl_Tipo_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Transformador.AutoSize = True
        Me.Lbl_Tipo_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Transformador.Location = New System.Drawing.Point(7, 242)
        Me.Lbl_Tipo_Transformador.Name = "Lbl_Tipo_Transformador"
        Me.Lbl_Tipo_Transformador.Size = New System.Drawing.Size(70, 15)
        Me.Lbl_Tipo_Transformador.TabIndex = 80
        Me.Lbl_Tipo_Transformador.Text = "Tipo Transf.:"
        Me.Lbl_Tipo_Transformador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Transformador
        '
        Me.Txt_Ds_Tipo_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Transformador.Location = New System.Drawing.Point(419, 239)
        Me.Txt_Ds_Tipo_Transformador.MaxLength = 255
        Me.Txt_Ds_Tipo_Transformador.Name = "Txt_Ds_Tipo_Transformador"
        Me.Txt_Ds_Tipo_Transformador.ReadOnly = True
        Me.Txt_Ds_Tipo_Transformador.Size = New System.Drawing.Size(523, 23)
        Me.Txt_Ds_Tipo_Transformador.TabIndex = 89
        Me.Txt_Ds_Tipo_Transformador.TabStop = False
        '
        'Txt_Id_Tipo_Transformador
        '
        Me.Txt_Id_Tipo_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Transformador.Location = New System.Drawing.Point(104, 239)
        Me.Txt_Id_Tipo_Transformador.MaxLength = 20
        Me.Txt_Id_Tipo_Transformador.Name = "Txt_Id_Tipo_Transformador"
        Me.Txt_Id_Tipo_Transformador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Transformador.TabIndex = 81
        Me.Txt_Id_Tipo_Transformador.Text = "0"
        Me.Txt_Id_Tipo_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Tipo_Classe_Tensao
        '
        Me.Txt_Vl_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(380, 210)
        Me.Txt_Vl_Tipo_Classe_Tensao.MaxLength = 20
        Me.Txt_Vl_Tipo_Classe_Tensao.Name = "Txt_Vl_Tipo_Classe_Tensao"
        Me.Txt_Vl_Tipo_Classe_Tensao.ReadOnly = True
        Me.Txt_Vl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Classe_Tensao.TabIndex = 78
        Me.Txt_Vl_Tipo_Classe_Tensao.TabStop = False
        Me.Txt_Vl_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Classe_Tensao
        '
        Me.Lbl_Tipo_Classe_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Classe_Tensao.AutoSize = True
        Me.Lbl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(7, 214)
        Me.Lbl_Tipo_Classe_Tensao.Name = "Lbl_Tipo_Classe_Tensao"
        Me.Lbl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(82, 15)
        Me.Lbl_Tipo_Classe_Tensao.TabIndex = 70
        Me.Lbl_Tipo_Classe_Tensao.Text = "Classe Tensão:"
        Me.Lbl_Tipo_Classe_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Classe_Tensao
        '
        Me.Txt_Ds_Tipo_Classe_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Classe_Tensao.Location = New System.Drawing.Point(487, 210)
        Me.Txt_Ds_Tipo_Classe_Tensao.MaxLength = 255
        Me.Txt_Ds_Tipo_Classe_Tensao.Name = "Txt_Ds_Tipo_Classe_Tensao"
        Me.Txt_Ds_Tipo_Classe_Tensao.ReadOnly = True
        Me.Txt_Ds_Tipo_Classe_Tensao.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Tipo_Classe_Tensao.TabIndex = 79
        Me.Txt_Ds_Tipo_Classe_Tensao.TabStop = False
        '
        'Txt_Id_Tipo_Classe_Tensao
        '
        Me.Txt_Id_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Classe_Tensao.Location = New System.Drawing.Point(104, 210)
        Me.Txt_Id_Tipo_Classe_Tensao.MaxLength = 20
        Me.Txt_Id_Tipo_Classe_Tensao.Name = "Txt_Id_Tipo_Classe_Tensao"
        Me.Txt_Id_Tipo_Classe_Tensao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Classe_Tensao.TabIndex = 71
        Me.Txt_Id_Tipo_Classe_Tensao.Text = "0"
        Me.Txt_Id_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Tipo_Tap
        '
        Me.Txt_Vl_Tipo_Tap.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Tap.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Tap.Location = New System.Drawing.Point(380, 181)
        Me.Txt_Vl_Tipo_Tap.MaxLength = 15
        Me.Txt_Vl_Tipo_Tap.Name = "Txt_Vl_Tipo_Tap"
        Me.Txt_Vl_Tipo_Tap.ReadOnly = True
        Me.Txt_Vl_Tipo_Tap.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Tap.TabIndex = 68
        Me.Txt_Vl_Tipo_Tap.TabStop = False
        Me.Txt_Vl_Tipo_Tap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Tap
        '
        Me.Lbl_Tipo_Tap.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Tap.AutoSize = True
        Me.Lbl_Tipo_Tap.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Tap.Location = New System.Drawing.Point(7, 185)
        Me.Lbl_Tipo_Tap.Name = "Lbl_Tipo_Tap"
        Me.Lbl_Tipo_Tap.Size = New System.Drawing.Size(70, 15)
        Me.Lbl_Tipo_Tap.TabIndex = 60
        Me.Lbl_Tipo_Tap.Text = "Tipo de Tap:"
        Me.Lbl_Tipo_Tap.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Tap
        '
        Me.Txt_Ds_Tipo_Tap.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Tap.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Tap.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Tap.Location = New System.Drawing.Point(487, 181)
        Me.Txt_Ds_Tipo_Tap.MaxLength = 255
        Me.Txt_Ds_Tipo_Tap.Name = "Txt_Ds_Tipo_Tap"
        Me.Txt_Ds_Tipo_Tap.ReadOnly = True
        Me.Txt_Ds_Tipo_Tap.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Tipo_Tap.TabIndex = 69
        Me.Txt_Ds_Tipo_Tap.TabStop = False
        '
        'Txt_Id_Tipo_Tap
        '
        Me.Txt_Id_Tipo_Tap.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Tap.Location = New System.Drawing.Point(104, 181)
        Me.Txt_Id_Tipo_Tap.MaxLength = 20
        Me.Txt_Id_Tipo_Tap.Name = "Txt_Id_Tipo_Tap"
        Me.Txt_Id_Tipo_Tap.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Tap.TabIndex = 61
        Me.Txt_Id_Tipo_Tap.Text = "0"
        Me.Txt_Id_Tipo_Tap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Ligacao_Ventilacao
        '
        Me.Txt_Sg_Tipo_Ligacao_Ventilacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Ligacao_Ventilacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Ligacao_Ventilacao.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Sg_Tipo_Ligacao_Ventilacao.MaxLength = 12
        Me.Txt_Sg_Tipo_Ligacao_Ventilacao.Name = "Txt_Sg_Tipo_Ligacao_Ventilacao"
        Me.Txt_Sg_Tipo_Ligacao_Ventilacao.ReadOnly = True
        Me.Txt_Sg_Tipo_Ligacao_Ventilacao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Ligacao_Ventilacao.TabIndex = 58
        Me.Txt_Sg_Tipo_Ligacao_Ventilacao.TabStop = False
        Me.Txt_Sg_Tipo_Ligacao_Ventilacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Ligacao_Ventilacao
        '
        Me.Lbl_Tipo_Ligacao_Ventilacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Ligacao_Ventilacao.AutoSize = True
        Me.Lbl_Tipo_Ligacao_Ventilacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ligacao_Ventilacao.Location = New System.Drawing.Point(7, 155)
        Me.Lbl_Tipo_Ligacao_Ventilacao.Name = "Lbl_Tipo_Ligacao_Ventilacao"
        Me.Lbl_Tipo_Ligacao_Ventilacao.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_Tipo_Ligacao_Ventilacao.TabIndex = 50
        Me.Lbl_Tipo_Ligacao_Ventilacao.Text = "Lig.Ventilação:"
        Me.Lbl_Tipo_Ligacao_Ventilacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Ligacao_Ventilacao
        '
        Me.Txt_Ds_Tipo_Ligacao_Ventilacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Ligacao_Ventilacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Ligacao_Ventilacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Ligacao_Ventilacao.Location = New System.Drawing.Point(487, 152)
        Me.Txt_Ds_Tipo_Ligacao_Ventilacao.MaxLength = 255
        Me.Txt_Ds_Tipo_Ligacao_Ventilacao.Name = "Txt_Ds_Tipo_Ligacao_Ventilacao"
        Me.Txt_Ds_Tipo_Ligacao_Ventilacao.ReadOnly = True
        Me.Txt_Ds_Tipo_Ligacao_Ventilacao.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Tipo_Ligacao_Ventilacao.TabIndex = 59
        Me.Txt_Ds_Tipo_Ligacao_Ventilacao.TabStop = False
        '
        'Txt_Sg_Tipo_Ligacao_Interna_Transformador
        '
        Me.Txt_Sg_Tipo_Ligacao_Interna_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Ligacao_Interna_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Ligacao_Interna_Transformador.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Sg_Tipo_Ligacao_Interna_Transformador.MaxLength = 12
        Me.Txt_Sg_Tipo_Ligacao_Interna_Transformador.Name = "Txt_Sg_Tipo_Ligacao_Interna_Transformador"
        Me.Txt_Sg_Tipo_Ligacao_Interna_Transformador.ReadOnly = True
        Me.Txt_Sg_Tipo_Ligacao_Interna_Transformador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Ligacao_Interna_Transformador.TabIndex = 38
        Me.Txt_Sg_Tipo_Ligacao_Interna_Transformador.TabStop = False
        Me.Txt_Sg_Tipo_Ligacao_Interna_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Tipo_Ligacao_Ventilacao
        '
        Me.Txt_Id_Tipo_Ligacao_Ventilacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Ligacao_Ventilacao.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Tipo_Ligacao_Ventilacao.MaxLength = 20
        Me.Txt_Id_Tipo_Ligacao_Ventilacao.Name = "Txt_Id_Tipo_Ligacao_Ventilacao"
        Me.Txt_Id_Tipo_Ligacao_Ventilacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Ligacao_Ventilacao.TabIndex = 51
        Me.Txt_Id_Tipo_Ligacao_Ventilacao.Text = "0"
        Me.Txt_Id_Tipo_Ligacao_Ventilacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Ligacao_Interna_Transformador
        '
        Me.Lbl_Tipo_Ligacao_Interna_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Ligacao_Interna_Transformador.AutoSize = True
        Me.Lbl_Tipo_Ligacao_Interna_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ligacao_Interna_Transformador.Location = New System.Drawing.Point(7, 97)
        Me.Lbl_Tipo_Ligacao_Interna_Transformador.Name = "Lbl_Tipo_Ligacao_Interna_Transformador"
        Me.Lbl_Tipo_Ligacao_Interna_Transformador.Size = New System.Drawing.Size(91, 15)
        Me.Lbl_Tipo_Ligacao_Interna_Transformador.TabIndex = 30
        Me.Lbl_Tipo_Ligacao_Interna_Transformador.Text = "Ligação Interna:"
        Me.Lbl_Tipo_Ligacao_Interna_Transformador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Ligacao_Interna_Transformador
        '
        Me.Txt_Id_Tipo_Ligacao_Interna_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Ligacao_Interna_Transformador.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Tipo_Ligacao_Interna_Transformador.MaxLength = 20
        Me.Txt_Id_Tipo_Ligacao_Interna_Transformador.Name = "Txt_Id_Tipo_Ligacao_Interna_Transformador"
        Me.Txt_Id_Tipo_Ligacao_Interna_Transformador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Ligacao_Interna_Transformador.TabIndex = 31
        Me.Txt_Id_Tipo_Ligacao_Interna_Transformador.Text = "0"
        Me.Txt_Id_Tipo_Ligacao_Interna_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Ligacao_Interna_Transformador
        '
        Me.Txt_Ds_Tipo_Ligacao_Interna_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Ligacao_Interna_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Ligacao_Interna_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Ligacao_Interna_Transformador.Location = New System.Drawing.Point(487, 94)
        Me.Txt_Ds_Tipo_Ligacao_Interna_Transformador.MaxLength = 255
        Me.Txt_Ds_Tipo_Ligacao_Interna_Transformador.Name = "Txt_Ds_Tipo_Ligacao_Interna_Transformador"
        Me.Txt_Ds_Tipo_Ligacao_Interna_Transformador.ReadOnly = True
        Me.Txt_Ds_Tipo_Ligacao_Interna_Transformador.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Tipo_Ligacao_Interna_Transformador.TabIndex = 39
        Me.Txt_Ds_Tipo_Ligacao_Interna_Transformador.TabStop = False
        '
        'Txt_Sg_Tipo_Ligacao_Nucleo
        '
        Me.Txt_Sg_Tipo_Ligacao_Nucleo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Ligacao_Nucleo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Ligacao_Nucleo.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Sg_Tipo_Ligacao_Nucleo.MaxLength = 12
        Me.Txt_Sg_Tipo_Ligacao_Nucleo.Name = "Txt_Sg_Tipo_Ligacao_Nucleo"
        Me.Txt_Sg_Tipo_Ligacao_Nucleo.ReadOnly = True
        Me.Txt_Sg_Tipo_Ligacao_Nucleo.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Ligacao_Nucleo.TabIndex = 48
        Me.Txt_Sg_Tipo_Ligacao_Nucleo.TabStop = False
        Me.Txt_Sg_Tipo_Ligacao_Nucleo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Ligacao_Nucleo
        '
        Me.Lbl_Tipo_Ligacao_Nucleo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Ligacao_Nucleo.AutoSize = True
        Me.Lbl_Tipo_Ligacao_Nucleo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ligacao_Nucleo.Location = New System.Drawing.Point(7, 126)
        Me.Lbl_Tipo_Ligacao_Nucleo.Name = "Lbl_Tipo_Ligacao_Nucleo"
        Me.Lbl_Tipo_Ligacao_Nucleo.Size = New System.Drawing.Size(92, 15)
        Me.Lbl_Tipo_Ligacao_Nucleo.TabIndex = 40
        Me.Lbl_Tipo_Ligacao_Nucleo.Text = "Ligação Núcleo:"
        Me.Lbl_Tipo_Ligacao_Nucleo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Ligacao_Nucleo
        '
        Me.Txt_Ds_Tipo_Ligacao_Nucleo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Ligacao_Nucleo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Ligacao_Nucleo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Ligacao_Nucleo.Location = New System.Drawing.Point(487, 123)
        Me.Txt_Ds_Tipo_Ligacao_Nucleo.MaxLength = 255
        Me.Txt_Ds_Tipo_Ligacao_Nucleo.Name = "Txt_Ds_Tipo_Ligacao_Nucleo"
        Me.Txt_Ds_Tipo_Ligacao_Nucleo.ReadOnly = True
        Me.Txt_Ds_Tipo_Ligacao_Nucleo.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Tipo_Ligacao_Nucleo.TabIndex = 49
        Me.Txt_Ds_Tipo_Ligacao_Nucleo.TabStop = False
        '
        'Txt_Id_Tipo_Ligacao_Nucleo
        '
        Me.Txt_Id_Tipo_Ligacao_Nucleo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Ligacao_Nucleo.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Tipo_Ligacao_Nucleo.MaxLength = 20
        Me.Txt_Id_Tipo_Ligacao_Nucleo.Name = "Txt_Id_Tipo_Ligacao_Nucleo"
        Me.Txt_Id_Tipo_Ligacao_Nucleo.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Ligacao_Nucleo.TabIndex = 41
        Me.Txt_Id_Tipo_Ligacao_Nucleo.Text = "0"
        Me.Txt_Id_Tipo_Ligacao_Nucleo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Ligacao_Transformador
        '
        Me.Txt_Sg_Tipo_Ligacao_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Ligacao_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Ligacao_Transformador.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Tipo_Ligacao_Transformador.MaxLength = 12
        Me.Txt_Sg_Tipo_Ligacao_Transformador.Name = "Txt_Sg_Tipo_Ligacao_Transformador"
        Me.Txt_Sg_Tipo_Ligacao_Transformador.ReadOnly = True
        Me.Txt_Sg_Tipo_Ligacao_Transformador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Ligacao_Transformador.TabIndex = 28
        Me.Txt_Sg_Tipo_Ligacao_Transformador.TabStop = False
        Me.Txt_Sg_Tipo_Ligacao_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Ligacao_Transformador
        '
        Me.Lbl_Tipo_Ligacao_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Ligacao_Transformador.AutoSize = True
        Me.Lbl_Tipo_Ligacao_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ligacao_Transformador.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Tipo_Ligacao_Transformador.Name = "Lbl_Tipo_Ligacao_Transformador"
        Me.Lbl_Tipo_Ligacao_Transformador.Size = New System.Drawing.Size(77, 15)
        Me.Lbl_Tipo_Ligacao_Transformador.TabIndex = 20
        Me.Lbl_Tipo_Ligacao_Transformador.Text = "Tipo Ligação:"
        Me.Lbl_Tipo_Ligacao_Transformador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Ligacao_Transformador
        '
        Me.Txt_Ds_Tipo_Ligacao_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Ligacao_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Ligacao_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Ligacao_Transformador.Location = New System.Drawing.Point(487, 65)
        Me.Txt_Ds_Tipo_Ligacao_Transformador.MaxLength = 255
        Me.Txt_Ds_Tipo_Ligacao_Transformador.Name = "Txt_Ds_Tipo_Ligacao_Transformador"
        Me.Txt_Ds_Tipo_Ligacao_Transformador.ReadOnly = True
        Me.Txt_Ds_Tipo_Ligacao_Transformador.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Tipo_Ligacao_Transformador.TabIndex = 29
        Me.Txt_Ds_Tipo_Ligacao_Transformador.TabStop = False
        '
        'Txt_Id_Tipo_Ligacao_Transformador
        '
        Me.Txt_Id_Tipo_Ligacao_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Ligacao_Transformador.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Tipo_Ligacao_Transformador.MaxLength = 20
        Me.Txt_Id_Tipo_Ligacao_Transformador.Name = "Txt_Id_Tipo_Ligacao_Transformador"
        Me.Txt_Id_Tipo_Ligacao_Transformador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Ligacao_Transformador.TabIndex = 21
        Me.Txt_Id_Tipo_Ligacao_Transformador.Text = "0"
        Me.Txt_Id_Tipo_Ligacao_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_In_Un_Transformador
        '
        Me.Txt_In_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_In_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Transformador.Location = New System.Drawing.Point(380, 7)
        Me.Txt_In_Un_Transformador.MaxLength = 10
        Me.Txt_In_Un_Transformador.Name = "Txt_In_Un_Transformador"
        Me.Txt_In_Un_Transformador.ReadOnly = True
        Me.Txt_In_Un_Transformador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_In_Un_Transformador.TabIndex = 8
        Me.Txt_In_Un_Transformador.TabStop = False
        Me.Txt_In_Un_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Un_Transformador
        '
        Me.Lbl_Un_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Un_Transformador.AutoSize = True
        Me.Lbl_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Un_Transformador.Location = New System.Drawing.Point(7, 10)
        Me.Lbl_Un_Transformador.Name = "Lbl_Un_Transformador"
        Me.Lbl_Un_Transformador.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Un_Transformador.TabIndex = 0
        Me.Lbl_Un_Transformador.Text = "Unid.Transf.:"
        Me.Lbl_Un_Transformador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Un_Transformador
        '
        Me.Txt_Ds_Un_Transformador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Transformador.Location = New System.Drawing.Point(487, 7)
        Me.Txt_Ds_Un_Transformador.MaxLength = 255
        Me.Txt_Ds_Un_Transformador.Name = "Txt_Ds_Un_Transformador"
        Me.Txt_Ds_Un_Transformador.ReadOnly = True
        Me.Txt_Ds_Un_Transformador.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Un_Transformador.TabIndex = 9
        Me.Txt_Ds_Un_Transformador.TabStop = False
        '
        'Txt_Id_Un_Transformador
        '
        Me.Txt_Id_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Transformador.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Un_Transformador.MaxLength = 20
        Me.Txt_Id_Un_Transformador.Name = "Txt_Id_Un_Transformador"
        Me.Txt_Id_Un_Transformador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Transformador.TabIndex = 1
        Me.Txt_Id_Un_Transformador.Text = "0"
        Me.Txt_Id_Un_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Tpg_Faseamento_Tensao
        '
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Txt_Enrolamento_Secundario)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Txt_Enrolamento_Primario)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Lbl_Enrolamento_Primario_Secundario)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Lbl_X3)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Txt_X3)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Lbl_X2)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Txt_X2)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Lbl_X1)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Txt_X1)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Txt_Sg_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Lbl_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Txt_Ds_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Txt_Id_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Gbx_Dados_Eletricos_Tensao_Nominal)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Gbx_Dados_Eletricos_Fases)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Btn_Cadastro_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Controls.Add(Me.Btn_Localiza_Tipo_Fases_Polos)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Name = "Tcl_Dados_Tpg_Faseamento_Tensao"
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Size = New System.Drawing.Size(948, 327)
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.TabIndex = 1
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.Text = "Faseamento/Tensão"
        '
        'Txt_Enrolamento_Secundario
        '
        Me.Txt_Enrolamento_Secundario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Enrolamento_Secundario.Location = New System.Drawing.Point(600, 274)
        Me.Txt_Enrolamento_Secundario.MaxLength = 1
        Me.Txt_Enrolamento_Secundario.Name = "Txt_Enrolamento_Secundario"
        Me.Txt_Enrolamento_Secundario.Size = New System.Drawing.Size(40, 23)
        Me.Txt_Enrolamento_Secundario.TabIndex = 20
        '
        'Txt_Enrolamento_Primario
        '
        Me.Txt_Enrolamento_Primario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Enrolamento_Primario.Location = New System.Drawing.Point(554, 274)
        Me.Txt_Enrolamento_Primario.MaxLength = 2
        Me.Txt_Enrolamento_Primario.Name = "Txt_Enrolamento_Primario"
        Me.Txt_Enrolamento_Primario.Size = New System.Drawing.Size(40, 23)
        Me.Txt_Enrolamento_Primario.TabIndex = 19
        '
        'Lbl_Enrolamento_Primario_Secundario
        '
        Me.Lbl_Enrolamento_Primario_Secundario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Enrolamento_Primario_Secundario.AutoSize = True
        Me.Lbl_Enrolamento_Primario_Secundario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Enrolamento_Primario_Secundario.Location = New System.Drawing.Point(352, 278)
        Me.Lbl_Enrolamento_Primario_Secundario.Name = "Lbl_Enrolamento_Primario_Secundario"
        Me.Lbl_Enrolamento_Primario_Secundario.Size = New System.Drawing.Size(196, 15)
        Me.Lbl_Enrolamento_Primario_Secundario.TabIndex = 18
        Me.Lbl_Enrolamento_Primario_Secundario.Text = "Enrolamento Primário / Secundário:"
        Me.Lbl_Enrolamento_Primario_Secundario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_X3
        '
        Me.Lbl_X3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_X3.AutoSize = True
        Me.Lbl_X3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_X3.Location = New System.Drawing.Point(194, 278)
        Me.Lbl_X3.Name = "Lbl_X3"
        Me.Lbl_X3.Size = New System.Drawing.Size(23, 15)
        Me.Lbl_X3.TabIndex = 16
        Me.Lbl_X3.Text = "X3:"
        Me.Lbl_X3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_X3
        '
        Me.Txt_X3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_X3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_X3.Location = New System.Drawing.Point(223, 274)
        Me.Txt_X3.MaxLength = 1
        Me.Txt_X3.Name = "Txt_X3"
        Me.Txt_X3.Size = New System.Drawing.Size(26, 23)
        Me.Txt_X3.TabIndex = 17
        '
        'Lbl_X2
        '
        Me.Lbl_X2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_X2.AutoSize = True
        Me.Lbl_X2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_X2.Location = New System.Drawing.Point(134, 278)
        Me.Lbl_X2.Name = "Lbl_X2"
        Me.Lbl_X2.Size = New System.Drawing.Size(23, 15)
        Me.Lbl_X2.TabIndex = 14
        Me.Lbl_X2.Text = "X2:"
        Me.Lbl_X2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_X2
        '
        Me.Txt_X2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_X2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_X2.Location = New System.Drawing.Point(163, 274)
        Me.Txt_X2.MaxLength = 1
        Me.Txt_X2.Name = "Txt_X2"
        Me.Txt_X2.Size = New System.Drawing.Size(26, 23)
        Me.Txt_X2.TabIndex = 15
        '
        'Lbl_X1
        '
        Me.Lbl_X1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_X1.AutoSize = True
        Me.Lbl_X1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_X1.Location = New System.Drawing.Point(74, 278)
        Me.Lbl_X1.Name = "Lbl_X1"
        Me.Lbl_X1.Size = New System.Drawing.Size(23, 15)
        Me.Lbl_X1.TabIndex = 12
        Me.Lbl_X1.Text = "X1:"
        Me.Lbl_X1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_X1
        '
        Me.Txt_X1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_X1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_X1.Location = New System.Drawing.Point(103, 274)
        Me.Txt_X1.MaxLength = 1
        Me.Txt_X1.Name = "Txt_X1"
        Me.Txt_X1.Size = New System.Drawing.Size(26, 23)
        Me.Txt_X1.TabIndex = 13
        '
        'Txt_Sg_Tipo_Fases_Polos
        '
        Me.Txt_Sg_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fases_Polos.Location = New System.Drawing.Point(379, 6)
        Me.Txt_Sg_Tipo_Fases_Polos.MaxLength = 1
        Me.Txt_Sg_Tipo_Fases_Polos.Name = "Txt_Sg_Tipo_Fases_Polos"
        Me.Txt_Sg_Tipo_Fases_Polos.ReadOnly = True
        Me.Txt_Sg_Tipo_Fases_Polos.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Fases_Polos.TabIndex = 8
        Me.Txt_Sg_Tipo_Fases_Polos.TabStop = False
        Me.Txt_Sg_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
