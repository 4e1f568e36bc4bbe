Partial Class Frm_Cadastro_Eq_Regulador
    Inherits System.Windows.Forms.Form
    'ATENÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    ' Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
       Me.Txt_Vl_Tipo_Classe_Tensao.TabIndex = 28
       Me.Txt_Vl_Tipo_Classe_Tensao.TabStop = false
       Me.Txt_Vl_Tipo_Classe_Tensao.Text = "0,00"
       Me.Txt_Vl_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
       Me.Lbl_Tipo_Classe_Tensao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Tipo_Classe_Tensao.AutoSize = true
       Me.Lbl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(7, 69)
       Me.Lbl_Tipo_Classe_Tensao.Name = "Lbl_Tipo_Classe_Tensao"
       Me.Lbl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(82, 15)
       Me.Lbl_Tipo_Classe_Tensao.TabIndex = 20
       Me.Lbl_Tipo_Classe_Tensao.Text = "Classe Tensão:"
       Me.Lbl_Tipo_Classe_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Txt_Ds_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
       Me.Txt_Ds_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Ds_Tipo_Classe_Tensao.Location = New System.Drawing.Point(487, 65)
       Me.Txt_Ds_Tipo_Classe_Tensao.MaxLength = 255
       Me.Txt_Ds_Tipo_Classe_Tensao.Name = "Txt_Ds_Tipo_Classe_Tensao"
       Me.Txt_Ds_Tipo_Classe_Tensao.ReadOnly = true
       Me.Txt_Ds_Tipo_Classe_Tensao.Size = New System.Drawing.Size(455, 23)
       Me.Txt_Ds_Tipo_Classe_Tensao.TabIndex = 29
       Me.Txt_Ds_Tipo_Classe_Tensao.TabStop = false
       Me.Txt_Id_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Id_Tipo_Classe_Tensao.Location = New System.Drawing.Point(104, 65)
       Me.Txt_Id_Tipo_Classe_Tensao.MaxLength = 20
       Me.Txt_Id_Tipo_Classe_Tensao.Name = "Txt_Id_Tipo_Classe_Tensao"
       Me.Txt_Id_Tipo_Classe_Tensao.Size = New System.Drawing.Size(130, 23)
       Me.Txt_Id_Tipo_Classe_Tensao.TabIndex = 21
       Me.Txt_Id_Tipo_Classe_Tensao.Text = "0"
       Me.Txt_Id_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
       Me.Txt_Sg_Tipo_Eq_Regulador.BackColor = System.Drawing.SystemColors.Control
       Me.Txt_Sg_Tipo_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Sg_Tipo_Eq_Regulador.Location = New System.Drawing.Point(380, 36)
       Me.Txt_Sg_Tipo_Eq_Regulador.MaxLength = 12
       Me.Txt_Sg_Tipo_Eq_Regulador.Name = "Txt_Sg_Tipo_Eq_Regulador"
       Me.Txt_Sg_Tipo_Eq_Regulador.ReadOnly = true
       Me.Txt_Sg_Tipo_Eq_Regulador.Size = New System.Drawing.Size(101, 23)
       Me.Txt_Sg_Tipo_Eq_Regulador.TabIndex = 18
       Me.Txt_Sg_Tipo_Eq_Regulador.TabStop = false
       Me.Txt_Sg_Tipo_Eq_Regulador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       Me.Lbl_Tipo_Eq_Regulador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Tipo_Eq_Regulador.AutoSize = true
       Me.Lbl_Tipo_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Tipo_Eq_Regulador.Location = New System.Drawing.Point(7, 40)
       Me.Lbl_Tipo_Eq_Regulador.Name = "Lbl_Tipo_Eq_Regulador"
       Me.Lbl_Tipo_Eq_Regulador.Size = New System.Drawing.Size(33, 15)
       Me.Lbl_Tipo_Eq_Regulador.TabIndex = 10
       Me.Lbl_Tipo_Eq_Regulador.Text = "Tipo:"
       Me.Lbl_Tipo_Eq_Regulador.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Txt_Ds_Tipo_Eq_Regulador.BackColor = System.Drawing.SystemColors.Control
       Me.Txt_Ds_Tipo_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Ds_Tipo_Eq_Regulador.Location = New System.Drawing.Point(487, 36)
       Me.Txt_Ds_Tipo_Eq_Regulador.MaxLength = 255
       Me.Txt_Ds_Tipo_Eq_Regulador.Name = "Txt_Ds_Tipo_Eq_Regulador"
       Me.Txt_Ds_Tipo_Eq_Regulador.ReadOnly = true
       Me.Txt_Ds_Tipo_Eq_Regulador.Size = New System.Drawing.Size(455, 23)
       Me.Txt_Ds_Tipo_Eq_Regulador.TabIndex = 19
       Me.Txt_Ds_Tipo_Eq_Regulador.TabStop = false
       Me.Txt_Id_Tipo_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Id_Tipo_Eq_Regulador.Location = New System.Drawing.Point(104, 36)
       Me.Txt_Id_Tipo_Eq_Regulador.MaxLength = 20
       Me.Txt_Id_Tipo_Eq_Regulador.Name = "Txt_Id_Tipo_Eq_Regulador"
       Me.Txt_Id_Tipo_Eq_Regulador.Size = New System.Drawing.Size(130, 23)
       Me.Txt_Id_Tipo_Eq_Regulador.TabIndex = 11
       Me.Txt_Id_Tipo_Eq_Regulador.Text = "0"
       Me.Txt_Id_Tipo_Eq_Regulador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
       Me.Txt_In_Un_Regulador.BackColor = System.Drawing.SystemColors.Control
       Me.Txt_In_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_In_Un_Regulador.Location = New System.Drawing.Point(380, 7)
       Me.Txt_In_Un_Regulador.MaxLength = 10
       Me.Txt_In_Un_Regulador.Name = "Txt_In_Un_Regulador"
       Me.Txt_In_Un_Regulador.ReadOnly = true
       Me.Txt_In_Un_Regulador.Size = New System.Drawing.Size(101, 23)
       Me.Txt_In_Un_Regulador.TabIndex = 8
       Me.Txt_In_Un_Regulador.TabStop = false
       Me.Txt_In_Un_Regulador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       Me.Lbl_Un_Regulador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Un_Regulador.AutoSize = true
       Me.Lbl_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Un_Regulador.Location = New System.Drawing.Point(7, 11)
       Me.Lbl_Un_Regulador.Name = "Lbl_Un_Regulador"
       Me.Lbl_Un_Regulador.Size = New System.Drawing.Size(92, 15)
       Me.Lbl_Un_Regulador.TabIndex = 0
       Me.Lbl_Un_Regulador.Text = "Unid.Regulador:"
       Me.Lbl_Un_Regulador.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Txt_Ds_Un_Regulador.BackColor = System.Drawing.SystemColors.Control
       Me.Txt_Ds_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Ds_Un_Regulador.Location = New System.Drawing.Point(487, 7)
       Me.Txt_Ds_Un_Regulador.MaxLength = 255
       Me.Txt_Ds_Un_Regulador.Name = "Txt_Ds_Un_Regulador"
       Me.Txt_Ds_Un_Regulador.ReadOnly = true
       Me.Txt_Ds_Un_Regulador.Size = New System.Drawing.Size(455, 23)
       Me.Txt_Ds_Un_Regulador.TabIndex = 9
       Me.Txt_Ds_Un_Regulador.TabStop = false
       Me.Txt_Id_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Id_Un_Regulador.Location = New System.Drawing.Point(104, 7)
       Me.Txt_Id_Un_Regulador.MaxLength = 20
       Me.Txt_Id_Un_Regulador.Name = "Txt_Id_Un_Regulador"
       Me.Txt_Id_Un_Regulador.Size = New System.Drawing.Size(130, 23)
       Me.Txt_Id_Un_Regulador.TabIndex = 1
       Me.Txt_Id_Un_Regulador.Text = "0"
       Me.Txt_Id_Un_Regulador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
       Me.Tcl_Dados_Tpg_Faseamento.BackColor = System.Drawing.SystemColors.Control
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fases_Polos)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fases_Polos)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fases_Polos)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Txt_Qt_Fases)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Lbl_Qt_Fases)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fases_Polos)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Cadastro_Tipo_Fases_Polos)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Txt_Sg_Tipo_Fases_Polos)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Lbl_Tipo_Fases_Polos)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Txt_Ds_Tipo_Fases_Polos)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Localiza_Tipo_Fases_Polos)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Txt_Id_Tipo_Fases_Polos)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Txt_Id_Tipo_Fase_Conexao_Primaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Txt_Sg_Tipo_Fase_Conexao_Primaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Cadastro_Tipo_Fase_Conexao_Secundaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Lbl_Tipo_Fase_Conexao_Primaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Lbl_Tipo_Fase_Conexao_Secundaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Txt_Ds_Tipo_Fase_Conexao_Primaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Txt_Id_Tipo_Fase_Conexao_Secundaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria)
       Me.Tcl_Dados_Tpg_Faseamento.Controls.Add(Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria)
       Me.Tcl_Dados_Tpg_Faseamento.Location = New System.Drawing.Point(4, 24)
       Me.Tcl_Dados_Tpg_Faseamento.Name = "Tcl_Dados_Tpg_Faseamento"
       Me.Tcl_Dados_Tpg_Faseamento.Padding = New System.Windows.Forms.Padding(3)
       Me.Tcl_Dados_Tpg_Faseamento.Size = New System.Drawing.Size(948, 238)
       Me.Tcl_Dados_Tpg_Faseamento.TabIndex = 1
       Me.Tcl_Dados_Tpg_Faseamento.Text = "Fases/Polos"
       Me.Txt_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Qt_Fases.Location = New System.Drawing.Point(104, 94)
       Me.Txt_Qt_Fases.MaxLength = 1
       Me.Txt_Qt_Fases.Name = "Txt_Qt_Fases"
       Me.Txt_Qt_Fases.Size = New System.Drawing.Size(28, 23)
       Me.Txt_Qt_Fases.TabIndex = 31
       Me.Txt_Qt_Fases.Text = "0"
       Me.Txt_Qt_Fases.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
       Me.Lbl_Qt_Fases.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Qt_Fases.AutoSize = true
       Me.Lbl_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Qt_Fases.Location = New System.Drawing.Point(7, 98)
       Me.Lbl_Qt_Fases.Name = "Lbl_Qt_Fases"
       Me.Lbl_Qt_Fases.Size = New System.Drawing.Size(73, 15)
       Me.Lbl_Qt_Fases.TabIndex = 30
       Me.Lbl_Qt_Fases.Text = "Qtde. Fases.:"
       Me.Lbl_Qt_Fases.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Txt_Sg_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
       Me.Txt_Sg_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Sg_Tipo_Fases_Polos.Location = New System.Drawing.Point(380, 7)
       Me.Txt_Sg_Tipo_Fases_Polos.MaxLength = 1
       Me.Txt_Sg_Tipo_Fases_Polos.Name = "Txt_Sg_Tipo_Fases_Polos"
       Me.Txt_Sg_Tipo_Fases_Polos.ReadOnly = true
       Me.Txt_Sg_Tipo_Fases_Polos.Size = New System.Drawing.Size(48, 23)
       Me.Txt_Sg_Tipo_Fases_Polos.TabIndex = 8
       Me.Txt_Sg_Tipo_Fases_Polos.TabStop = false
       Me.Txt_Sg_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       Me.Lbl_Tipo_Fases_Polos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Tipo_Fases_Polos.AutoSize = true
       Me.Lbl_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Tipo_Fases_Polos.Location = New System.Drawing.Point(7, 11)
       Me.Lbl_Tipo_Fases_Polos.Name = "Lbl_Tipo_Fases_Polos"
       Me.Lbl_Tipo_Fases_Polos.Size = New System.Drawing.Size(72, 15)
       Me.Lbl_Tipo_Fases_Polos.TabIndex = 0
       Me.Lbl_Tipo_Fases_Polos.Text = "Fases/Polos:"
       Me.Lbl_Tipo_Fases_Polos.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Txt_Ds_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
       Me.Txt_Ds_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Ds_Tipo_Fases_Polos.Location = New System.Drawing.Point(434, 7)
       Me.Txt_Ds_Tipo_Fases_Polos.MaxLength = 255
       Me.Txt_Ds_Tipo_Fases_Polos.Name = "Txt_Ds_Tipo_Fases_Polos"
       Me.Txt_Ds_Tipo_Fases_Polos.ReadOnly = true
       Me.Txt_Ds_Tipo_Fases_Polos.Size = New System.Drawing.Size(508, 23)
       Me.Txt_Ds_Tipo_Fases_Polos.TabIndex = 9
       Me.Txt_Ds_Tipo_Fases_Polos.TabStop = false
       Me.Txt_Id_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Id_Tipo_Fases_Polos.Location = New System.Drawing.Point(104, 7)
       Me.Txt_Id_Tipo_Fases_Polos.MaxLength = 20
       Me.Txt_Id_Tipo_Fases_Polos.Name = "Txt_Id_Tipo_Fases_Polos"
       Me.Txt_Id_Tipo_Fases_Polos.Size = New System.Drawing.Size(130, 23)
       Me.Txt_Id_Tipo_Fases_Polos.TabIndex = 1
       Me.Txt_Id_Tipo_Fases_Polos.Text = "0"
       Me.Txt_Id_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
       Me.Txt_Id_Tipo_Fase_Conexao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Id_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(104, 36)
       Me.Txt_Id_Tipo_Fase_Conexao_Primaria.MaxLength = 20
       Me.Txt_Id_Tipo_Fase_Conexao_Primaria.Name = "Txt_Id_Tipo_Fase_Conexao_Primaria"
       Me.Txt_Id_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(130, 23)
       Me.Txt_Id_Tipo_Fase_Conexao_Primaria.TabIndex = 11
       Me.Txt_Id_Tipo_Fase_Conexao_Primaria.Text = "0"
       Me.Txt_Id_Tipo_Fase_Conexao_Primaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
       Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.BackColor = System.Drawing.SystemColors.Control
       Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(380, 36)
       Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.MaxLength = 4
       Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.Name = "Txt_Sg_Tipo_Fase_Conexao_Primaria"
       Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.ReadOnly = true
       Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(48, 23)
       Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.TabIndex = 18
       Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.TabStop = false
       Me.Txt_Sg_Tipo_Fase_Conexao_Primaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.BackColor = System.Drawing.SystemColors.Control
       Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.Location = New System.Drawing.Point(380, 65)
       Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.MaxLength = 4
       Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.Name = "Txt_Sg_Tipo_Fase_Conexao_Secundaria"
       Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.ReadOnly = true
       Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.Size = New System.Drawing.Size(48, 23)
       Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.TabIndex = 28
       Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.TabStop = false
       Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       Me.Lbl_Tipo_Fase_Conexao_Primaria.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Tipo_Fase_Conexao_Primaria.AutoSize = true
       Me.Lbl_Tipo_Fase_Conexao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(7, 39)
       Me.Lbl_Tipo_Fase_Conexao_Primaria.Name = "Lbl_Tipo_Fase_Conexao_Primaria"
       Me.Lbl_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(54, 15)
       Me.Lbl_Tipo_Fase_Conexao_Primaria.TabIndex = 10
       Me.Lbl_Tipo_Fase_Conexao_Primaria.Text = "Primária:"
       Me.Lbl_Tipo_Fase_Conexao_Primaria.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Lbl_Tipo_Fase_Conexao_Secundaria.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Tipo_Fase_Conexao_Secundaria.AutoSize = true
       Me.Lbl_Tipo_Fase_Conexao_Secundaria.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Tipo_Fase_Conexao_Secundaria.Location = New System.Drawing.Point(7, 68)
       Me.Lbl_Tipo_Fase_Conexao_Secundaria.Name = "Lbl_Tipo_Fase_Conexao_Secundaria"
       Me.Lbl_Tipo_Fase_Conexao_Secundaria.Size = New System.Drawing.Size(68, 15)
       Me.Lbl_Tipo_Fase_Conexao_Secundaria.TabIndex = 20
       Me.Lbl_Tipo_Fase_Conexao_Secundaria.Text = "Secundária:"
       Me.Lbl_Tipo_Fase_Conexao_Secundaria.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.BackColor = System.Drawing.SystemColors.Control
       Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.Location = New System.Drawing.Point(434, 65)
       Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.MaxLength = 255
       Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.Name = "Txt_Ds_Tipo_Fase_Conexao_Secundaria"
       Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.ReadOnly = true
       Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.Size = New System.Drawing.Size(508, 23)
       Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.TabIndex = 29
       Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria.TabStop = false
       Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.BackColor = System.Drawing.SystemColors.Control
       Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.Location = New System.Drawing.Point(434, 36)
       Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.MaxLength = 255
       Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.Name = "Txt_Ds_Tipo_Fase_Conexao_Primaria"
       Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.ReadOnly = true
       Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.Size = New System.Drawing.Size(508, 23)
       Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.TabIndex = 19
       Me.Txt_Ds_Tipo_Fase_Conexao_Primaria.TabStop = false
       Me.Txt_Id_Tipo_Fase_Conexao_Secundaria.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Id_Tipo_Fase_Conexao_Secundaria.Location = New System.Drawing.Point(104, 65)
       Me.Txt_Id_Tipo_Fase_Conexao_Secundaria.MaxLength = 20
       Me.Txt_Id_Tipo_Fase_Conexao_Secundaria.Name = "Txt_Id_Tipo_Fase_Conexao_Secundaria"
       Me.Txt_Id_Tipo_Fase_Conexao_Secundaria.Size = New System.Drawing.Size(130, 23)
       Me.Txt_Id_Tipo_Fase_Conexao_Secundaria.TabIndex = 21
       Me.Txt_Id_Tipo_Fase_Conexao_Secundaria.Text = "0"
       Me.Txt_Id_Tipo_Fase_Conexao_Secundaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
       Me.Tcl_Dados_Tpg_Outros.BackColor = System.Drawing.SystemColors.Control
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Retirado)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Retirado)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_Tr)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Vl_Tr)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Instalacao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Instalacao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Instalacao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Instalacao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Instalacao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Tipo_Instalacao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Instalacao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Instalacao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Instalacao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Instalacao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Manutencao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Posicao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_R)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Posicao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Posicao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Inspencao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Posicao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Fabricacao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Situacao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Posicao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Movimentacao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Situacao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Posicao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Situacao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Situacao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Pw_Cobre)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Posicao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Situacao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Compra)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Situacao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Posicao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Instalacao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Situacao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_Xhl)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Situacao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Situacao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Pw_Ferro)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Posicao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Manutencao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Inspencao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Fabricacao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Compra)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Pw_Cobre)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Vl_Resistencia)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Instalacao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Posicao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Reatancia_Pri_Sec)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Movimentacao)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Pw_Ferro)
       Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Situacao_Eq_Regulador)
       Me.Tcl_Dados_Tpg_Outros.Location = New System.Drawing.Point(4, 24)
       Me.Tcl_Dados_Tpg_Outros.Name = "Tcl_Dados_Tpg_Outros"
       Me.Tcl_Dados_Tpg_Outros.Size = New System.Drawing.Size(948, 238)
       Me.Tcl_Dados_Tpg_Outros.TabIndex = 5
       Me.Tcl_Dados_Tpg_Outros.Text = "Outros"
       Me.Dtp_Dt_Retirado.Enabled = false
       Me.Dtp_Dt_Retirado.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
       Me.Dtp_Dt_Retirado.Location = New System.Drawing.Point(638, 123)
       Me.Dtp_Dt_Retirado.Name = "Dtp_Dt_Retirado"
       Me.Dtp_Dt_Retirado.Size = New System.Drawing.Size(95, 23)
       Me.Dtp_Dt_Retirado.TabIndex = 43
       Me.Dtp_Dt_Retirado.TabStop = false
       Me.Lbl_Dt_Retirado.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Dt_Retirado.AutoSize = true
       Me.Lbl_Dt_Retirado.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Dt_Retirado.Location = New System.Drawing.Point(548, 127)
       Me.Lbl_Dt_Retirado.Name = "Lbl_Dt_Retirado"
       Me.Lbl_Dt_Retirado.Size = New System.Drawing.Size(54, 15)
       Me.Lbl_Dt_Retirado.TabIndex = 42
       Me.Lbl_Dt_Retirado.Text = "Retirado:"
       Me.Lbl_Dt_Retirado.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Lbl_Vl_Tr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Vl_Tr.AutoSize = true
       Me.Lbl_Vl_Tr.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Vl_Tr.Location = New System.Drawing.Point(225, 156)
       Me.Lbl_Vl_Tr.Name = "Lbl_Vl_Tr"
       Me.Lbl_Vl_Tr.Size = New System.Drawing.Size(155, 15)
       Me.Lbl_Vl_Tr.TabIndex = 38
       Me.Lbl_Vl_Tr.Text = "% Reatância Pri .->Sec.(xhl):"
       Me.Lbl_Vl_Tr.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Txt_Sg_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
       Me.Txt_Sg_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Sg_Tipo_Instalacao.Location = New System.Drawing.Point(380, 65)
       Me.Txt_Sg_Tipo_Instalacao.MaxLength = 15
       Me.Txt_Sg_Tipo_Instalacao.Name = "Txt_Sg_Tipo_Instalacao"
       Me.Txt_Sg_Tipo_Instalacao.ReadOnly = true
       Me.Txt_Sg_Tipo_Instalacao.Size = New System.Drawing.Size(101, 23)
       Me.Txt_Sg_Tipo_Instalacao.TabIndex = 28
       Me.Txt_Sg_Tipo_Instalacao.TabStop = false
       Me.Txt_Sg_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       Me.Lbl_Tipo_Instalacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Tipo_Instalacao.AutoSize = true
       Me.Lbl_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Tipo_Instalacao.Location = New System.Drawing.Point(7, 68)
       Me.Lbl_Tipo_Instalacao.Name = "Lbl_Tipo_Instalacao"
       Me.Lbl_Tipo_Instalacao.Size = New System.Drawing.Size(89, 15)
       Me.Lbl_Tipo_Instalacao.TabIndex = 20
       Me.Lbl_Tipo_Instalacao.Text = "Tipo Instalação:"
       Me.Lbl_Tipo_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Txt_Ds_Tipo_Instalacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Txt_Ds_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
       Me.Txt_Ds_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Ds_Tipo_Instalacao.Location = New System.Drawing.Point(487, 65)
       Me.Txt_Ds_Tipo_Instalacao.MaxLength = 255
       Me.Txt_Ds_Tipo_Instalacao.Name = "Txt_Ds_Tipo_Instalacao"
       Me.Txt_Ds_Tipo_Instalacao.ReadOnly = true
       Me.Txt_Ds_Tipo_Instalacao.Size = New System.Drawing.Size(455, 23)
       Me.Txt_Ds_Tipo_Instalacao.TabIndex = 29
       Me.Txt_Ds_Tipo_Instalacao.TabStop = false
       Me.Txt_Id_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Id_Tipo_Instalacao.Location = New System.Drawing.Point(104, 65)
       Me.Txt_Id_Tipo_Instalacao.MaxLength = 20
       Me.Txt_Id_Tipo_Instalacao.Name = "Txt_Id_Tipo_Instalacao"
       Me.Txt_Id_Tipo_Instalacao.Size = New System.Drawing.Size(130, 23)
       Me.Txt_Id_Tipo_Instalacao.TabIndex = 21
       Me.Txt_Id_Tipo_Instalacao.Text = "0"
       Me.Txt_Id_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
       Me.Dtp_Dt_Manutencao.Enabled = false
       Me.Dtp_Dt_Manutencao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
       Me.Dtp_Dt_Manutencao.Location = New System.Drawing.Point(850, 152)
       Me.Dtp_Dt_Manutencao.Name = "Dtp_Dt_Manutencao"
       Me.Dtp_Dt_Manutencao.Size = New System.Drawing.Size(95, 23)
       Me.Dtp_Dt_Manutencao.TabIndex = 53
       Me.Dtp_Dt_Manutencao.TabStop = false
       Me.Dtp_Dt_Inspencao.Enabled = false
       Me.Dtp_Dt_Inspencao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
       Me.Dtp_Dt_Inspencao.Location = New System.Drawing.Point(638, 152)
       Me.Dtp_Dt_Inspencao.Name = "Dtp_Dt_Inspencao"
       Me.Dtp_Dt_Inspencao.Size = New System.Drawing.Size(95, 23)
       Me.Dtp_Dt_Inspencao.TabIndex = 45
       Me.Dtp_Dt_Fabricacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
       Me.Dtp_Dt_Fabricacao.Location = New System.Drawing.Point(850, 123)
       Me.Dtp_Dt_Fabricacao.Name = "Dtp_Dt_Fabricacao"
       Me.Dtp_Dt_Fabricacao.Size = New System.Drawing.Size(95, 23)
       Me.Dtp_Dt_Fabricacao.TabIndex = 51
       Me.Txt_Id_Situacao_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Id_Situacao_Eq_Regulador.Location = New System.Drawing.Point(104, 7)
       Me.Txt_Id_Situacao_Eq_Regulador.MaxLength = 20
       Me.Txt_Id_Situacao_Eq_Regulador.Name = "Txt_Id_Situacao_Eq_Regulador"
       Me.Txt_Id_Situacao_Eq_Regulador.Size = New System.Drawing.Size(130, 23)
       Me.Txt_Id_Situacao_Eq_Regulador.TabIndex = 1
       Me.Txt_Id_Situacao_Eq_Regulador.Text = "0"
       Me.Txt_Id_Situacao_Eq_Regulador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
       Me.Dtp_Dt_Movimentacao.Enabled = false
       Me.Dtp_Dt_Movimentacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
       Me.Dtp_Dt_Movimentacao.Location = New System.Drawing.Point(638, 181)
       Me.Dtp_Dt_Movimentacao.Name = "Dtp_Dt_Movimentacao"
       Me.Dtp_Dt_Movimentacao.Size = New System.Drawing.Size(95, 23)
       Me.Dtp_Dt_Movimentacao.TabIndex = 47
       Me.Dtp_Dt_Movimentacao.TabStop = false
       Me.Txt_Sg_Posicao_Eq_Regulador.BackColor = System.Drawing.SystemColors.Control
       Me.Txt_Sg_Posicao_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Sg_Posicao_Eq_Regulador.Location = New System.Drawing.Point(380, 36)
       Me.Txt_Sg_Posicao_Eq_Regulador.MaxLength = 2
       Me.Txt_Sg_Posicao_Eq_Regulador.Name = "Txt_Sg_Posicao_Eq_Regulador"
       Me.Txt_Sg_Posicao_Eq_Regulador.ReadOnly = true
       Me.Txt_Sg_Posicao_Eq_Regulador.Size = New System.Drawing.Size(33, 23)
       Me.Txt_Sg_Posicao_Eq_Regulador.TabIndex = 18
       Me.Txt_Sg_Posicao_Eq_Regulador.TabStop = false
       Me.Txt_Sg_Posicao_Eq_Regulador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       Me.Txt_Ds_Posicao_Eq_Regulador.BackColor = System.Drawing.SystemColors.Control
       Me.Txt_Ds_Posicao_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Ds_Posicao_Eq_Regulador.Location = New System.Drawing.Point(419, 36)
       Me.Txt_Ds_Posicao_Eq_Regulador.MaxLength = 255
       Me.Txt_Ds_Posicao_Eq_Regulador.Name = "Txt_Ds_Posicao_Eq_Regulador"
       Me.Txt_Ds_Posicao_Eq_Regulador.ReadOnly = true
       Me.Txt_Ds_Posicao_Eq_Regulador.Size = New System.Drawing.Size(526, 23)
       Me.Txt_Ds_Posicao_Eq_Regulador.TabIndex = 19
       Me.Txt_Ds_Posicao_Eq_Regulador.TabStop = false
       Me.Dtp_Dt_Compra.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
       Me.Dtp_Dt_Compra.Location = New System.Drawing.Point(850, 94)
       Me.Dtp_Dt_Compra.Name = "Dtp_Dt_Compra"
       Me.Dtp_Dt_Compra.Size = New System.Drawing.Size(95, 23)
       Me.Dtp_Dt_Compra.TabIndex = 49
       Me.Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
       Me.Dtp_Dt_Instalacao.Location = New System.Drawing.Point(638, 94)
       Me.Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
       Me.Dtp_Dt_Instalacao.Size = New System.Drawing.Size(95, 23)
       Me.Dtp_Dt_Instalacao.TabIndex = 41
       Me.Txt_Sg_Situacao_Eq_Regulador.BackColor = System.Drawing.SystemColors.Control
       Me.Txt_Sg_Situacao_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Sg_Situacao_Eq_Regulador.Location = New System.Drawing.Point(380, 7)
       Me.Txt_Sg_Situacao_Eq_Regulador.MaxLength = 2
       Me.Txt_Sg_Situacao_Eq_Regulador.Name = "Txt_Sg_Situacao_Eq_Regulador"
       Me.Txt_Sg_Situacao_Eq_Regulador.ReadOnly = true
       Me.Txt_Sg_Situacao_Eq_Regulador.Size = New System.Drawing.Size(33, 23)
       Me.Txt_Sg_Situacao_Eq_Regulador.TabIndex = 8
       Me.Txt_Sg_Situacao_Eq_Regulador.TabStop = false
       Me.Txt_Sg_Situacao_Eq_Regulador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       Me.Txt_Ds_Situacao_Eq_Regulador.BackColor = System.Drawing.SystemColors.Control
       Me.Txt_Ds_Situacao_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Ds_Situacao_Eq_Regulador.Location = New System.Drawing.Point(419, 7)
       Me.Txt_Ds_Situacao_Eq_Regulador.MaxLength = 255
       Me.Txt_Ds_Situacao_Eq_Regulador.Name = "Txt_Ds_Situacao_Eq_Regulador"
       Me.Txt_Ds_Situacao_Eq_Regulador.ReadOnly = true
       Me.Txt_Ds_Situacao_Eq_Regulador.Size = New System.Drawing.Size(526, 23)
       Me.Txt_Ds_Situacao_Eq_Regulador.TabIndex = 9
       Me.Txt_Ds_Situacao_Eq_Regulador.TabStop = false
       Me.Txt_Id_Posicao_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Txt_Id_Posicao_Eq_Regulador.Location = New System.Drawing.Point(104, 36)
       Me.Txt_Id_Posicao_Eq_Regulador.MaxLength = 20
       Me.Txt_Id_Posicao_Eq_Regulador.Name = "Txt_Id_Posicao_Eq_Regulador"
       Me.Txt_Id_Posicao_Eq_Regulador.Size = New System.Drawing.Size(130, 23)
       Me.Txt_Id_Posicao_Eq_Regulador.TabIndex = 11
       Me.Txt_Id_Posicao_Eq_Regulador.Text = "0"
       Me.Txt_Id_Posicao_Eq_Regulador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
       Me.Lbl_Dt_Manutencao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Dt_Manutencao.AutoSize = true
       Me.Lbl_Dt_Manutencao.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Dt_Manutencao.Location = New System.Drawing.Point(773, 156)
       Me.Lbl_Dt_Manutencao.Name = "Lbl_Dt_Manutencao"
       Me.Lbl_Dt_Manutencao.Size = New System.Drawing.Size(77, 15)
       Me.Lbl_Dt_Manutencao.TabIndex = 52
       Me.Lbl_Dt_Manutencao.Text = "Manutenção:"
       Me.Lbl_Dt_Manutencao.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Lbl_Dt_Inspencao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Dt_Inspencao.AutoSize = true
       Me.Lbl_Dt_Inspencao.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Dt_Inspencao.Location = New System.Drawing.Point(548, 156)
       Me.Lbl_Dt_Inspencao.Name = "Lbl_Dt_Inspencao"
       Me.Lbl_Dt_Inspencao.Size = New System.Drawing.Size(61, 15)
       Me.Lbl_Dt_Inspencao.TabIndex = 44
       Me.Lbl_Dt_Inspencao.Text = "Inspenção"
       Me.Lbl_Dt_Inspencao.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Lbl_Dt_Fabricacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Dt_Fabricacao.AutoSize = true
       Me.Lbl_Dt_Fabricacao.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Dt_Fabricacao.Location = New System.Drawing.Point(773, 127)
       Me.Lbl_Dt_Fabricacao.Name = "Lbl_Dt_Fabricacao"
       Me.Lbl_Dt_Fabricacao.Size = New System.Drawing.Size(67, 15)
       Me.Lbl_Dt_Fabricacao.TabIndex = 50
       Me.Lbl_Dt_Fabricacao.Text = "Fabricação:"
       Me.Lbl_Dt_Fabricacao.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Lbl_Dt_Compra.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Dt_Compra.AutoSize = true
       Me.Lbl_Dt_Compra.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Dt_Compra.Location = New System.Drawing.Point(773, 98)
       Me.Lbl_Dt_Compra.Name = "Lbl_Dt_Compra"
       Me.Lbl_Dt_Compra.Size = New System.Drawing.Size(53, 15)
       Me.Lbl_Dt_Compra.TabIndex = 48
       Me.Lbl_Dt_Compra.Text = "Compra:"
       Me.Lbl_Dt_Compra.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Lbl_Pw_Cobre.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Pw_Cobre.AutoSize = true
       Me.Lbl_Pw_Cobre.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Pw_Cobre.Location = New System.Drawing.Point(7, 98)
       Me.Lbl_Pw_Cobre.Name = "Lbl_Pw_Cobre"
       Me.Lbl_Pw_Cobre.Size = New System.Drawing.Size(97, 15)
       Me.Lbl_Pw_Cobre.TabIndex = 30
       Me.Lbl_Pw_Cobre.Text = "Perda Cobre (W):"
       Me.Lbl_Pw_Cobre.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Lbl_Vl_Resistencia.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Vl_Resistencia.AutoSize = true
       Me.Lbl_Vl_Resistencia.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Vl_Resistencia.Location = New System.Drawing.Point(225, 98)
       Me.Lbl_Vl_Resistencia.Name = "Lbl_Vl_Resistencia"
       Me.Lbl_Vl_Resistencia.Size = New System.Drawing.Size(99, 15)
       Me.Lbl_Vl_Resistencia.TabIndex = 34
       Me.Lbl_Vl_Resistencia.Text = "% Resistência (r) :"
       Me.Lbl_Vl_Resistencia.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Lbl_Dt_Instalacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Dt_Instalacao.AutoSize = true
       Me.Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Dt_Instalacao.Location = New System.Drawing.Point(548, 98)
       Me.Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
       Me.Lbl_Dt_Instalacao.Size = New System.Drawing.Size(63, 15)
       Me.Lbl_Dt_Instalacao.TabIndex = 40
       Me.Lbl_Dt_Instalacao.Text = "Instalação:"
       Me.Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Lbl_Posicao_Eq_Regulador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Posicao_Eq_Regulador.AutoSize = true
       Me.Lbl_Posicao_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Posicao_Eq_Regulador.Location = New System.Drawing.Point(7, 40)
       Me.Lbl_Posicao_Eq_Regulador.Name = "Lbl_Posicao_Eq_Regulador"
       Me.Lbl_Posicao_Eq_Regulador.Size = New System.Drawing.Size(51, 15)
       Me.Lbl_Posicao_Eq_Regulador.TabIndex = 10
       Me.Lbl_Posicao_Eq_Regulador.Text = "Posição:"
       Me.Lbl_Posicao_Eq_Regulador.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Lbl_Reatancia_Pri_Sec.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Reatancia_Pri_Sec.AutoSize = true
       Me.Lbl_Reatancia_Pri_Sec.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Reatancia_Pri_Sec.Location = New System.Drawing.Point(225, 127)
       Me.Lbl_Reatancia_Pri_Sec.Name = "Lbl_Reatancia_Pri_Sec"
       Me.Lbl_Reatancia_Pri_Sec.Size = New System.Drawing.Size(155, 15)
       Me.Lbl_Reatancia_Pri_Sec.TabIndex = 36
       Me.Lbl_Reatancia_Pri_Sec.Text = "% Reatância Pri .->Sec.(xhl):"
       Me.Lbl_Reatancia_Pri_Sec.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Lbl_Dt_Movimentacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Dt_Movimentacao.AutoSize = true
       Me.Lbl_Dt_Movimentacao.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Dt_Movimentacao.Location = New System.Drawing.Point(548, 185)
       Me.Lbl_Dt_Movimentacao.Name = "Lbl_Dt_Movimentacao"
       Me.Lbl_Dt_Movimentacao.Size = New System.Drawing.Size(90, 15)
       Me.Lbl_Dt_Movimentacao.TabIndex = 46
       Me.Lbl_Dt_Movimentacao.Text = "Movimentação:"
       Me.Lbl_Dt_Movimentacao.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Lbl_Pw_Ferro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Pw_Ferro.AutoSize = true
       Me.Lbl_Pw_Ferro.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Pw_Ferro.Location = New System.Drawing.Point(7, 127)
       Me.Lbl_Pw_Ferro.Name = "Lbl_Pw_Ferro"
       Me.Lbl_Pw_Ferro.Size = New System.Drawing.Size(92, 15)
       Me.Lbl_Pw_Ferro.TabIndex = 32
       Me.Lbl_Pw_Ferro.Text = "Perda Ferro (W):"
       Me.Lbl_Pw_Ferro.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Lbl_Situacao_Eq_Regulador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
       Me.Lbl_Situacao_Eq_Regulador.AutoSize = true
       Me.Lbl_Situacao_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
       Me.Lbl_Situacao_Eq_Regulador.Location = New System.Drawing.Point(7, 10)
       Me.Lbl_Situacao_Eq_Regulador.Name = "Lbl_Situacao_Eq_Regulador"
       Me.Lbl_Situacao_Eq_Regulador.Size = New System.Drawing.Size(55, 15)
       Me.Lbl_Situacao_Eq_Regulador.TabIndex = 0
       Me.Lbl_Situacao_Eq_Regulador.Text = "Situação:"
       Me.Lbl_Situacao_Eq_Regulador.TextAlign = System.Drawing.ContentAlignment.TopRight
       Me.Tcl_Dados_Tpg_Localizacao.BackColor = System.Drawing.SystemColors.Control
       Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Regiao)
       Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Numero_Serie)
       Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Regiao)
       Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Regiao)
       Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Modelo)
       Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Regiao)
       Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Nr_Serie)
       Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Regiao)
       Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Modelo)
       Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Regiao)
       Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Alimentador)
       Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Regiao)
       Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Conjunto_Eletrico)
       Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Regiao)

    End Sub
End Class
