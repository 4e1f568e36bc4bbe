Partial Class Frm_Cadastro_Eq_Seccionador
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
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
        Me.Lbl_Alimentador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.Txt_Ds_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Alimentador.Location = New System.Drawing.Point(487, 94)
        Me.Txt_Ds_Alimentador.MaxLength = 255
        Me.Txt_Ds_Alimentador.Name = "Txt_Ds_Alimentador"
        Me.Txt_Ds_Alimentador.ReadOnly = True
        Me.Txt_Ds_Alimentador.Size = New System.Drawing.Size(448, 23)
        Me.Txt_Ds_Alimentador.TabIndex = 39
        Me.Txt_Ds_Alimentador.TabStop = False
        '
        'Lbl_Fabricante
        '
        Me.Lbl_Fabricante.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.Lbl_Conjunto_Eletrico.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.Txt_Ds_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario.Location = New System.Drawing.Point(419, 123)
        Me.Txt_Ds_Proprietario.MaxLength = 255
        Me.Txt_Ds_Proprietario.Name = "Txt_Ds_Proprietario"
        Me.Txt_Ds_Proprietario.ReadOnly = True
        Me.Txt_Ds_Proprietario.Size = New System.Drawing.Size(516, 23)
        Me.Txt_Ds_Proprietario.TabIndex = 49
        Me.Txt_Ds_Proprietario.TabStop = False
        '
        'Txt_Id_Proprietario
        '
        Me.Txt_Id_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Proprietario.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Proprietario.MaxLength = 20
        Me.Txt_Id_Proprietario.Name = "Txt_Id_Proprietario"
        Me.Txt_Id_Proprietario.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Proprietario.TabIndex = 41
        Me.Txt_Id_Proprietario.Text = "0"
        Me.Txt_Id_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Proprietario
        '
        Me.Lbl_Proprietario.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Proprietario.AutoSize = True
        Me.Lbl_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Proprietario.Location = New System.Drawing.Point(7, 126)
        Me.Lbl_Proprietario.Name = "Lbl_Proprietario"
        Me.Lbl_Proprietario.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Proprietario.TabIndex = 40
        Me.Lbl_Proprietario.Text = "Proprietário:"
        Me.Lbl_Proprietario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Subestacao
        '
        Me.Txt_Sg_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Subestacao.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Subestacao.MaxLength = 20
        Me.Txt_Sg_Subestacao.Name = "Txt_Sg_Subestacao"
        Me.Txt_Sg_Subestacao.ReadOnly = True
        Me.Txt_Sg_Subestacao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Subestacao.TabIndex = 28
        Me.Txt_Sg_Subestacao.TabStop = False
        Me.Txt_Sg_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Subestacao
        '
        Me.Lbl_Subestacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Subestacao.AutoSize = True
        Me.Lbl_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Subestacao.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Subestacao.Name = "Lbl_Subestacao"
        Me.Lbl_Subestacao.Size = New System.Drawing.Size(70, 15)
        Me.Lbl_Subestacao.TabIndex = 20
        Me.Lbl_Subestacao.Text = "Subestação:"
        Me.Lbl_Subestacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Subestacao
        '
        Me.Txt_Ds_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Subestacao.Location = New System.Drawing.Point(487, 65)
        Me.Txt_Ds_Subestacao.MaxLength = 255
        Me.Txt_Ds_Subestacao.Name = "Txt_Ds_Subestacao"
        Me.Txt_Ds_Subestacao.ReadOnly = True
        Me.Txt_Ds_Subestacao.Size = New System.Drawing.Size(448, 23)
        Me.Txt_Ds_Subestacao.TabIndex = 29
        Me.Txt_Ds_Subestacao.TabStop = False
        '
        'Txt_Id_Subestacao
        '
        Me.Txt_Id_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Subestacao.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Subestacao.MaxLength = 20
        Me.Txt_Id_Subestacao.Name = "Txt_Id_Subestacao"
        Me.Txt_Id_Subestacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Subestacao.TabIndex = 21
        Me.Txt_Id_Subestacao.Text = "0"
        Me.Txt_Id_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Distribuidora
        '
        Me.Txt_Ds_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Distribuidora.Location = New System.Drawing.Point(487, 7)
        Me.Txt_Ds_Distribuidora.MaxLength = 255
        Me.Txt_Ds_Distribuidora.Name = "Txt_Ds_Distribuidora"
        Me.Txt_Ds_Distribuidora.ReadOnly = True
        Me.Txt_Ds_Distribuidora.Size = New System.Drawing.Size(448, 23)
        Me.Txt_Ds_Distribuidora.TabIndex = 9
        Me.Txt_Ds_Distribuidora.TabStop = False
        '
        'Lbl_Distribuidora
        '
        Me.Lbl_Distribuidora.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Distribuidora.AutoSize = True
        Me.Lbl_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Distribuidora.Location = New System.Drawing.Point(7, 10)
        Me.Lbl_Distribuidora.Name = "Lbl_Distribuidora"
        Me.Lbl_Distribuidora.Size = New System.Drawing.Size(78, 15)
        Me.Lbl_Distribuidora.TabIndex = 0
        Me.Lbl_Distribuidora.Text = "Distribuidora:"
        Me.Lbl_Distribuidora.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Distribuidora
        '
        Me.Txt_Sg_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Distribuidora.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Distribuidora.MaxLength = 30
        Me.Txt_Sg_Distribuidora.Name = "Txt_Sg_Distribuidora"
        Me.Txt_Sg_Distribuidora.ReadOnly = True
        Me.Txt_Sg_Distribuidora.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Distribuidora.TabIndex = 8
        Me.Txt_Sg_Distribuidora.TabStop = False
        '
        'Txt_Id_Distribuidora
        '
        Me.Txt_Id_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Distribuidora.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Distribuidora.MaxLength = 20
        Me.Txt_Id_Distribuidora.Name = "Txt_Id_Distribuidora"
        Me.Txt_Id_Distribuidora.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Distribuidora.TabIndex = 1
        Me.Txt_Id_Distribuidora.Text = "0"
        Me.Txt_Id_Distribuidora.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Tpg_Instalacao
        '
        Me.Tcl_Dados_Tpg_Instalacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Ult_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Pri_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Prox_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Ant_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Cadastro_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_Sg_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Lbl_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_Ds_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Localiza_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_Id_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Ult_Un_Regulador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Pri_Un_Regulador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Prox_Un_Regulador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Ant_Un_Regulador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Cadastro_Un_Regulador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_In_Un_Regulador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Lbl_Un_Regulador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_Ds_Un_Regulador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Localiza_Un_Regulador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_Id_Un_Regulador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Ult_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Pri_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Prox_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Ant_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Cadastro_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_In_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Lbl_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_Ds_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Localiza_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_Id_Un_Compensador_Reativo)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Ult_Un_Transformador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Pri_Un_Transformador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Prox_Un_Transformador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Ant_Un_Transformador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Cadastro_Un_Transformador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_In_Un_Transformador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Lbl_Un_Transformador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_Ds_Un_Transformador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Localiza_Un_Transformador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_Id_Un_Transformador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Ult_Tipo_Local_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Pri_Tipo_Local_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Prox_Tipo_Local_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_Id_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Localiza_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Ant_Tipo_Local_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_Ds_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Cadastro_Tipo_Local_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Lbl_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_Sg_Tipo_Local_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_In_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Lbl_Tipo_Local_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Cadastro_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_Ds_Tipo_Local_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Ant_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Localiza_Tipo_Local_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Prox_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Txt_Id_Tipo_Local_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Pri_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Controls.Add(Me.Btn_Reg_Ult_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Instalacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Instalacao.Name = "Tcl_Dados_Tpg_Instalacao"
        Me.Tcl_Dados_Tpg_Instalacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Instalacao.Size = New System.Drawing.Size(948, 243)
        Me.Tcl_Dados_Tpg_Instalacao.TabIndex = 5
        Me.Tcl_Dados_Tpg_Instalacao.Text = "Instalação"
        '
        'Txt_Sg_Tipo_Instalacao
        '
        Me.Txt_Sg_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Instalacao.Location = New System.Drawing.Point(380, 152)
        Me.Txt_Sg_Tipo_Instalacao.MaxLength = 15
        Me.Txt_Sg_Tipo_Instalacao.Name = "Txt_Sg_Tipo_Instalacao"
        Me.Txt_Sg_Tipo_Instalacao.ReadOnly = True
        Me.Txt_Sg_Tipo_Instalacao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Instalacao.TabIndex = 58
        Me.Txt_Sg_Tipo_Instalacao.TabStop = False
        Me.Txt_Sg_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Instalacao
        '
        Me.Lbl_Tipo_Instalacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Instalacao.AutoSize = True
        Me.Lbl_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Instalacao.Location = New System.Drawing.Point(7, 155)
        Me.Lbl_Tipo_Instalacao.Name = "Lbl_Tipo_Instalacao"
        Me.Lbl_Tipo_Instalacao.Size = New System.Drawing.Size(89, 15)
        Me.Lbl_Tipo_Instalacao.TabIndex = 50
        Me.Lbl_Tipo_Instalacao.Text = "Tipo Instalação:"
        Me.Lbl_Tipo_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Instalacao
        '
        Me.Txt_Ds_Tipo_Instalacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Instalacao.Location = New System.Drawing.Point(487, 152)
        Me.Txt_Ds_Tipo_Instalacao.MaxLength = 255
        Me.Txt_Ds_Tipo_Instalacao.Name = "Txt_Ds_Tipo_Instalacao"
        Me.Txt_Ds_Tipo_Instalacao.ReadOnly = True
        Me.Txt_Ds_Tipo_Instalacao.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Tipo_Instalacao.TabIndex = 59
        Me.Txt_Ds_Tipo_Instalacao.TabStop = False
        '
        'Txt_Id_Tipo_Instalacao
        '
        Me.Txt_Id_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Instalacao.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Tipo_Instalacao.MaxLength = 20
        Me.Txt_Id_Tipo_Instalacao.Name = "Txt_Id_Tipo_Instalacao"
        Me.Txt_Id_Tipo_Instalacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Instalacao.TabIndex = 51
        Me.Txt_Id_Tipo_Instalacao.Text = "0"
        Me.Txt_Id_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_In_Un_Regulador
        '
        Me.Txt_In_Un_Regulador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_In_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Regulador.Location = New System.Drawing.Point(380, 123)
        Me.Txt_In_Un_Regulador.MaxLength = 10
        Me.Txt_In_Un_Regulador.Name = "Txt_In_Un_Regulador"
        Me.Txt_In_Un_Regulador.ReadOnly = True
        Me.Txt_In_Un_Regulador.Size = New System.Drawing.Size(76, 23)
        Me.Txt_In_Un_Regulador.TabIndex = 48
        Me.Txt_In_Un_Regulador.TabStop = False
        Me.Txt_In_Un_Regulador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Un_Regulador
        '
        Me.Lbl_Un_Regulador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Un_Regulador.AutoSize = True
        Me.Lbl_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Un_Regulador.Location = New System.Drawing.Point(7, 127)
        Me.Lbl_Un_Regulador.Name = "Lbl_Un_Regulador"
        Me.Lbl_Un_Regulador.Size = New System.Drawing.Size(92, 15)
        Me.Lbl_Un_Regulador.TabIndex = 40
        Me.Lbl_Un_Regulador.Text = "Unid.Regulador:"
        Me.Lbl_Un_Regulador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Un_Regulador
        '
        Me.Txt_Ds_Un_Regulador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Regulador.Location = New System.Drawing.Point(462, 123)
        Me.Txt_Ds_Un_Regulador.MaxLength = 255
        Me.Txt_Ds_Un_Regulador.Name = "Txt_Ds_Un_Regulador"
        Me.Txt_Ds_Un_Regulador.ReadOnly = True
        Me.Txt_Ds_Un_Regulador.Size = New System.Drawing.Size(474, 23)
        Me.Txt_Ds_Un_Regulador.TabIndex = 49
        Me.Txt_Ds_Un_Regulador.TabStop = False
        '
        'Txt_Id_Un_Regulador
        '
        Me.Txt_Id_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Regulador.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Un_Regulador.MaxLength = 20
        Me.Txt_Id_Un_Regulador.Name = "Txt_Id_Un_Regulador"
        Me.Txt_Id_Un_Regulador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Regulador.TabIndex = 41
        Me.Txt_Id_Un_Regulador.Text = "0"
        Me.Txt_Id_Un_Regulador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_In_Un_Compensador_Reativo
        '
        Me.Txt_In_Un_Compensador_Reativo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_In_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Compensador_Reativo.Location = New System.Drawing.Point(380, 94)
        Me.Txt_In_Un_Compensador_Reativo.MaxLength = 10
        Me.Txt_In_Un_Compensador_Reativo.Name = "Txt_In_Un_Compensador_Reativo"
        Me.Txt_In_Un_Compensador_Reativo.ReadOnly = True
        Me.Txt_In_Un_Compensador_Reativo.Size = New System.Drawing.Size(76, 23)
        Me.Txt_In_Un_Compensador_Reativo.TabIndex = 38
        Me.Txt_In_Un_Compensador_Reativo.TabStop = False
        Me.Txt_In_Un_Compensador_Reativo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Un_Compensador_Reativo
        '
        Me.Lbl_Un_Compensador_Reativo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Un_Compensador_Reativo.AutoSize = True
        Me.Lbl_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Un_Compensador_Reativo.Location = New System.Drawing.Point(7, 98)
        Me.Lbl_Un_Compensador_Reativo.Name = "Lbl_Un_Compensador_Reativo"
        Me.Lbl_Un_Compensador_Reativo.Size = New System.Drawing.Size(96, 15)
        Me.Lbl_Un_Compensador_Reativo.TabIndex = 30
        Me.Lbl_Un_Compensador_Reativo.Text = "Un.Com.Reativo:"
        Me.Lbl_Un_Compensador_Reativo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Un_Compensador_Reativo
        '
        Me.Txt_Ds_Un_Compensador_Reativo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Compensador_Reativo.Location = New System.Drawing.Point(462, 94)
        Me.Txt_Ds_Un_Compensador_Reativo.MaxLength = 255
        Me.Txt_Ds_Un_Compensador_Reativo.Name = "Txt_Ds_Un_Compensador_Reativo"
        Me.Txt_Ds_Un_Compensador_Reativo.ReadOnly = True
        Me.Txt_Ds_Un_Compensador_Reativo.Size = New System.Drawing.Size(474, 23)
        Me.Txt_Ds_Un_Compensador_Reativo.TabIndex = 39
        Me.Txt_Ds_Un_Compensador_Reativo.TabStop = False
        '
        'Txt_Id_Un_Compensador_Reativo
        '
        Me.Txt_Id_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Compensador_Reativo.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Un_Compensador_Reativo.MaxLength = 20
        Me.Txt_Id_Un_Compensador_Reativo.Name = "Txt_Id_Un_Compensador_Reativo"
        Me.Txt_Id_Un_Compensador_Reativo.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Compensador_Reativo.TabIndex = 31
        Me.Txt_Id_Un_Compensador_Reativo.Text = "0"
        Me.Txt_Id_Un_Compensador_Reativo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_In_Un_Transformador
        '
        Me.Txt_In_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_In_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Transformador.Location = New System.Drawing.Point(380, 65)
        Me.Txt_In_Un_Transformador.MaxLength = 10
        Me.Txt_In_Un_Transformador.Name = "Txt_In_Un_Transformador"
        Me.Txt_In_Un_Transformador.ReadOnly = True
        Me.Txt_In_Un_Transformador.Size = New System.Drawing.Size(76, 23)
        Me.Txt_In_Un_Transformador.TabIndex = 28
        Me.Txt_In_Un_Transformador.TabStop = False
        Me.Txt_In_Un_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Un_Transformador
        '
        Me.Lbl_Un_Transformador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Un_Transformador.AutoSize = True
        Me.Lbl_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Un_Transformador.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Un_Transformador.Name = "Lbl_Un_Transformador"
        Me.Lbl_Un_Transformador.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Un_Transformador.TabIndex = 20
        Me.Lbl_Un_Transformador.Text = "Unid.Transf.:"
        Me.Lbl_Un_Transformador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Un_Transformador
        '
        Me.Txt_Ds_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Transformador.Location = New System.Drawing.Point(462, 65)
        Me.Txt_Ds_Un_Transformador.MaxLength = 255
        Me.Txt_Ds_Un_Transformador.Name = "Txt_Ds_Un_Transformador"
        Me.Txt_Ds_Un_Transformador.ReadOnly = True
        Me.Txt_Ds_Un_Transformador.Size = New System.Drawing.Size(474, 23)
        Me.Txt_Ds_Un_Transformador.TabIndex = 29
        Me.Txt_Ds_Un_Transformador.TabStop = False
        '
        'Txt_Id_Un_Transformador
        '
        Me.Txt_Id_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Transformador.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Un_Transformador.MaxLength = 20
        Me.Txt_Id_Un_Transformador.Name = "Txt_Id_Un_Transformador"
        Me.Txt_Id_Un_Transformador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Transformador.TabIndex = 21
        Me.Txt_Id_Un_Transformador.Text = "0"
        Me.Txt_Id_Un_Transformador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Un_Seccionador
        '
        Me.Txt_Id_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Seccionador.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Un_Seccionador.MaxLength = 20
        Me.Txt_Id_Un_Seccionador.Name = "Txt_Id_Un_Seccionador"
        Me.Txt_Id_Un_Seccionador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Seccionador.TabIndex = 11
        Me.Txt_Id_Un_Seccionador.Text = "0"
        Me.Txt_Id_Un_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Un_Seccionador
        '
        Me.Txt_Ds_Un_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Seccionador.Location = New System.Drawing.Point(462, 36)
        Me.Txt_Ds_Un_Seccionador.MaxLength = 255
        Me.Txt_Ds_Un_Seccionador.Name = "Txt_Ds_Un_Seccionador"
        Me.Txt_Ds_Un_Seccionador.ReadOnly = True
        Me.Txt_Ds_Un_Seccionador.Size = New System.Drawing.Size(474, 23)
        Me.Txt_Ds_Un_Seccionador.TabIndex = 19
        Me.Txt_Ds_Un_Seccionador.TabStop = False
        '
        'Lbl_Un_Seccionador
        '
        Me.Lbl_Un_Seccionador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Un_Seccionador.AutoSize = True
        Me.Lbl_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Un_Seccionador.Location = New System.Drawing.Point(7, 40)
        Me.Lbl_Un_Seccionador.Name = "Lbl_Un_Seccionador"
        Me.Lbl_Un_Seccionador.Size = New System.Drawing.Size(93, 15)
        Me.Lbl_Un_Seccionador.TabIndex = 10
        Me.Lbl_Un_Seccionador.Text = "Un.Seccionador:"
        Me.Lbl_Un_Seccionador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Tipo_Local_Eq_Seccionador
        '
        Me.Txt_Sg_Tipo_Local_Eq_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Local_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Local_Eq_Seccionador.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Tipo_Local_Eq_Seccionador.MaxLength = 20
        Me.Txt_Sg_Tipo_Local_Eq_Seccionador.Name = "Txt_Sg_Tipo_Local_Eq_Seccionador"
        Me.Txt_Sg_Tipo_Local_Eq_Seccionador.ReadOnly = True
        Me.Txt_Sg_Tipo_Local_Eq_Seccionador.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Local_Eq_Seccionador.TabIndex = 8
        Me.Txt_Sg_Tipo_Local_Eq_Seccionador.TabStop = False
        Me.Txt_Sg_Tipo_Local_Eq_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_In_Un_Seccionador
        '
        Me.Txt_In_Un_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_In_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Seccionador.Location = New System.Drawing.Point(380, 36)
        Me.Txt_In_Un_Seccionador.MaxLength = 10
        Me.Txt_In_Un_Seccionador.Name = "Txt_In_Un_Seccionador"
        Me.Txt_In_Un_Seccionador.ReadOnly = True
        Me.Txt_In_Un_Seccionador.Size = New System.Drawing.Size(76, 23)
        Me.Txt_In_Un_Seccionador.TabIndex = 18
        Me.Txt_In_Un_Seccionador.TabStop = False
        Me.Txt_In_Un_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Local_Eq_Seccionador
        '
        Me.Lbl_Tipo_Local_Eq_Seccionador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Local_Eq_Seccionador.AutoSize = True
        Me.Lbl_Tipo_Local_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Local_Eq_Seccionador.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Tipo_Local_Eq_Seccionador.Name = "Lbl_Tipo_Local_Eq_Seccionador"
        Me.Lbl_Tipo_Local_Eq_Seccionador.Size = New System.Drawing.Size(38, 15)
        Me.Lbl_Tipo_Local_Eq_Seccionador.TabIndex = 0
        Me.Lbl_Tipo_Local_Eq_Seccionador.Text = "Local:"
        Me.Lbl_Tipo_Local_Eq_Seccionador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Local_Eq_Seccionador
        '
        Me.Txt_Ds_Tipo_Local_Eq_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Local_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Local_Eq_Seccionador.Location = New System.Drawing.Point(422, 7)
        Me.Txt_Ds_Tipo_Local_Eq_Seccionador.MaxLength = 255
        Me.Txt_Ds_Tipo_Local_Eq_Seccionador.Name = "Txt_Ds_Tipo_Local_Eq_Seccionador"
        Me.Txt_Ds_Tipo_Local_Eq_Seccionador.ReadOnly = True
        Me.Txt_Ds_Tipo_Local_Eq_Seccionador.Size = New System.Drawing.Size(514, 23)
        Me.Txt_Ds_Tipo_Local_Eq_Seccionador.TabIndex = 9
        Me.Txt_Ds_Tipo_Local_Eq_Seccionador.TabStop = False
        '
        'Txt_Id_Tipo_Local_Eq_Seccionador
        '
        Me.Txt_Id_Tipo_Local_Eq_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Local_Eq_Seccionador.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Tipo_Local_Eq_Seccionador.MaxLength = 20
        Me.Txt_Id_Tipo_Local_Eq_Seccionador.Name = "Txt_Id_Tipo_Local_Eq_Seccionador"
        Me.Txt_Id_Tipo_Local_Eq_Seccionador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Local_Eq_Seccionador.TabIndex = 1
        Me.Txt_Id_Tipo_Local_Eq_Seccionador.Text = "0"
        Me.Txt_Id_Tipo_Local_Eq_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Tpg_MCPSE
        '
        Me.Tcl_Dados_Tpg_MCPSE.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Btn_Refresh_Mcpse)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Dtp_Dt_Desativacao)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Dt_Desativacao)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Dtp_Dt_Imobilizacao)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Dt_Imobilizacao)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Sc)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Sc)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Sc)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Uar)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Uar)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Uar)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A6)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A6)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A6)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A5)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A5)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A5)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A4)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A4)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A4)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A3)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A3)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A3)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A2)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A2)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A2)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_A1)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_A1)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_A1)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Tuc)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Tuc)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Tuc)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Cm)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Cm)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Cm)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ds_Ti)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Ti)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Ti)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Txt_Odi)
        Me.Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Lbl_Odi)
        Me.Tcl_Dados_Tpg_MCPSE.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_MCPSE.Name = "Tcl_Dados_Tpg_MCPSE"
        Me.Tcl_Dados_Tpg_MCPSE.Size = New System.Drawing.Size(948, 243)
        Me.Tcl_Dados_Tpg_MCPSE.TabIndex = 3
        Me.Tcl_Dados_Tpg_MCPSE.Text = "Contábil"
        '
        'Dtp_Dt_Desativacao
        '
        Me.Dtp_Dt_Desativacao.Enabled = False
        Me.Dtp_Dt_Desativacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Desativacao.Location = New System.Drawing.Point(99, 180)
        Me.Dtp_Dt_Desativacao.Name = "Dtp_Dt_Desativacao"
        Me.Dtp_Dt_Desativacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Desativacao.TabIndex = 98
        '
        'Lbl_Dt_Desativacao
        '
        Me.Lbl_Dt_Desativacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Desativacao.AutoSize = True
        Me.Lbl_Dt_Desativacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Desativacao.Location = New System.Drawing.Point(7, 184)
        Me.Lbl_Dt_Desativacao.Name = "Lbl_Dt_Desativacao"
        Me.Lbl_Dt_Desativacao.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Dt_Desativacao.TabIndex = 97
        Me.Lbl_Dt_Desativacao.Text = "Desativação:"
        Me.Lbl_Dt_Desativacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Imobilizacao
        '
        Me.Dtp_Dt_Imobilizacao.Enabled = False
        Me.Dtp_Dt_Imobilizacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Imobilizacao.Location = New System.Drawing.Point(99, 151)
        Me.Dtp_Dt_Imobilizacao.Name = "Dtp_Dt_Imobilizacao"
        Me.Dtp_Dt_Imobilizacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Imobilizacao.TabIndex = 96
        '
        'Lbl_Dt_Imobilizacao
        '
        Me.Lbl_Dt_Imobilizacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Imobilizacao.AutoSize = True
        Me.Lbl_Dt_Imobilizacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Imobilizacao.Location = New System.Drawing.Point(7, 155)
        Me.Lbl_Dt_Imobilizacao.Name = "Lbl_Dt_Imobilizacao"
        Me.Lbl_Dt_Imobilizacao.Size = New System.Drawing.Size(77, 15)
        Me.Lbl_Dt_Imobilizacao.TabIndex = 95
        Me.Lbl_Dt_Imobilizacao.Text = "Imobilizacao:"
        Me.Lbl_Dt_Imobilizacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Sc
        '
        Me.Txt_Ds_Sc.Location = New System.Drawing.Point(99, 93)
        Me.Txt_Ds_Sc.MaxLength = 255
        Me.Txt_Ds_Sc.Name = "Txt_Ds_Sc"
        Me.Txt_Ds_Sc.ReadOnly = True
        Me.Txt_Ds_Sc.Size = New System.Drawing.Size(335, 23)
        Me.Txt_Ds_Sc.TabIndex = 91
        Me.Txt_Ds_Sc.TabStop = False
        '
        'Txt_Sc
        '
        Me.Txt_Sc.Location = New System.Drawing.Point(47, 93)
        Me.Txt_Sc.MaxLength = 2
        Me.Txt_Sc.Name = "Txt_Sc"
        Me.Txt_Sc.ReadOnly = True
        Me.Txt_Sc.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Sc.TabIndex = 90
        Me.Txt_Sc.TabStop = False
        Me.Txt_Sc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Sc
        '
        Me.Lbl_Sc.AutoSize = True
        Me.Lbl_Sc.Location = New System.Drawing.Point(7, 97)
        Me.Lbl_Sc.Name = "Lbl_Sc"
        Me.Lbl_Sc.Size = New System.Drawing.Size(30, 15)
        Me.Lbl_Sc.TabIndex = 89
        Me.Lbl_Sc.Text = "S.C.:"
        '
        'Txt_Ds_Uar
        '
        Me.Txt_Ds_Uar.Location = New System.Drawing.Point(99, 122)
        Me.Txt_Ds_Uar.MaxLength = 255
        Me.Txt_Ds_Uar.Name = "Txt_Ds_Uar"
        Me.Txt_Ds_Uar.ReadOnly = True
        Me.Txt_Ds_Uar.Size = New System.Drawing.Size(335, 23)
        Me.Txt_Ds_Uar.TabIndex = 94
        Me.Txt_Ds_Uar.TabStop = False
        '
        'Txt_Uar
        '
        Me.Txt_Uar.Location = New System.Drawing.Point(47, 122)
        Me.Txt_Uar.MaxLength = 6
        Me.Txt_Uar.Name = "Txt_Uar"
        Me.Txt_Uar.ReadOnly = True
        Me.Txt_Uar.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Uar.TabIndex = 93
        Me.Txt_Uar.TabStop = False
        Me.Txt_Uar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
    End Sub
End Class
