Partial Public Class Frm_Cadastro_Ponto_Notavel
    Inherits System.Windows.Forms.Form

#Region "Inicializacao"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        '
        'Lbl_Distribuidora
        '
        Lbl_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Distribuidora.Location = New System.Drawing.Point(7, 10)
        Lbl_Distribuidora.Name = "Lbl_Distribuidora"
        Lbl_Distribuidora.Size = New System.Drawing.Size(78, 15)
        Lbl_Distribuidora.TabIndex = 0
        Lbl_Distribuidora.Text = "Distribuidora:"
        Lbl_Distribuidora.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Distribuidora
        '
        Txt_Sg_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Txt_Sg_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Sg_Distribuidora.Location = New System.Drawing.Point(380, 7)
        Txt_Sg_Distribuidora.MaxLength = 30
        Txt_Sg_Distribuidora.Name = "Txt_Sg_Distribuidora"
        Txt_Sg_Distribuidora.ReadOnly = True
        Txt_Sg_Distribuidora.Size = New System.Drawing.Size(101, 23)
        Txt_Sg_Distribuidora.TabIndex = 8
        Txt_Sg_Distribuidora.TabStop = False
        Txt_Sg_Distribuidora.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Cep_Uf
        '
        Txt_Ds_Cep_Uf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Cep_Uf.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Cep_Uf.Location = New System.Drawing.Point(412, 65)
        Txt_Ds_Cep_Uf.MaxLength = 255
        Txt_Ds_Cep_Uf.Name = "Txt_Ds_Cep_Uf"
        Txt_Ds_Cep_Uf.ReadOnly = True
        Txt_Ds_Cep_Uf.Size = New System.Drawing.Size(531, 23)
        Txt_Ds_Cep_Uf.TabIndex = 29
        Txt_Ds_Cep_Uf.TabStop = False
        '
        'Txt_Id_Distribuidora
        '
        Txt_Id_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Distribuidora.Location = New System.Drawing.Point(104, 7)
        Txt_Id_Distribuidora.MaxLength = 20
        Txt_Id_Distribuidora.Name = "Txt_Id_Distribuidora"
        Txt_Id_Distribuidora.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Distribuidora.TabIndex = 1
        Txt_Id_Distribuidora.Text = "0"
        Txt_Id_Distribuidora.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Conjunto_Eletrico
        '
        Lbl_Conjunto_Eletrico.AutoSize = True
        Lbl_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Conjunto_Eletrico.Location = New System.Drawing.Point(7, 40)
        Lbl_Conjunto_Eletrico.Name = "Lbl_Conjunto_Eletrico"
        Lbl_Conjunto_Eletrico.Size = New System.Drawing.Size(60, 15)
        Lbl_Conjunto_Eletrico.TabIndex = 10
        Lbl_Conjunto_Eletrico.Text = "Conjunto:"
        Lbl_Conjunto_Eletrico.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Cep_Logradouro
        '
        Txt_Ds_Cep_Logradouro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Cep_Logradouro.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Cep_Logradouro.Location = New System.Drawing.Point(382, 181)
        Txt_Ds_Cep_Logradouro.MaxLength = 255
        Txt_Ds_Cep_Logradouro.Name = "Txt_Ds_Cep_Logradouro"
        Txt_Ds_Cep_Logradouro.ReadOnly = True
        Txt_Ds_Cep_Logradouro.Size = New System.Drawing.Size(561, 23)
        Txt_Ds_Cep_Logradouro.TabIndex = 65
        Txt_Ds_Cep_Logradouro.TabStop = False
        '
        'Txt_Ds_Cep_Bairro
        '
        Txt_Ds_Cep_Bairro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Cep_Bairro.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Cep_Bairro.Location = New System.Drawing.Point(382, 152)
        Txt_Ds_Cep_Bairro.MaxLength = 255
        Txt_Ds_Cep_Bairro.Name = "Txt_Ds_Cep_Bairro"
        Txt_Ds_Cep_Bairro.ReadOnly = True
        Txt_Ds_Cep_Bairro.Size = New System.Drawing.Size(561, 23)
        Txt_Ds_Cep_Bairro.TabIndex = 56
        Txt_Ds_Cep_Bairro.TabStop = False
        '
        'Txt_Id_Cep_Distrito
        '
        Txt_Id_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Cep_Distrito.Location = New System.Drawing.Point(104, 123)
        Txt_Id_Cep_Distrito.MaxLength = 20
        Txt_Id_Cep_Distrito.Name = "Txt_Id_Cep_Distrito"
        Txt_Id_Cep_Distrito.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Cep_Distrito.TabIndex = 40
        Txt_Id_Cep_Distrito.Text = "0"
        Txt_Id_Cep_Distrito.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Cep_Logradouro
        '
        Txt_Id_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Cep_Logradouro.Location = New System.Drawing.Point(104, 181)
        Txt_Id_Cep_Logradouro.MaxLength = 20
        Txt_Id_Cep_Logradouro.Name = "Txt_Id_Cep_Logradouro"
        Txt_Id_Cep_Logradouro.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Cep_Logradouro.TabIndex = 58
        Txt_Id_Cep_Logradouro.Text = "0"
        Txt_Id_Cep_Logradouro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Cep_Distrito
        '
        Lbl_Cep_Distrito.AutoSize = True
        Lbl_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Cep_Distrito.Location = New System.Drawing.Point(7, 126)
        Lbl_Cep_Distrito.Name = "Lbl_Cep_Distrito"
        Lbl_Cep_Distrito.Size = New System.Drawing.Size(48, 15)
        Lbl_Cep_Distrito.TabIndex = 39
        Lbl_Cep_Distrito.Text = "Distrito:"
        Lbl_Cep_Distrito.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Cep_Cidade
        '
        Txt_Id_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Cep_Cidade.Location = New System.Drawing.Point(104, 94)
        Txt_Id_Cep_Cidade.MaxLength = 20
        Txt_Id_Cep_Cidade.Name = "Txt_Id_Cep_Cidade"
        Txt_Id_Cep_Cidade.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Cep_Cidade.TabIndex = 31
        Txt_Id_Cep_Cidade.Text = "0"
        Txt_Id_Cep_Cidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Cep_Logradouro
        '
        Lbl_Cep_Logradouro.AutoSize = True
        Lbl_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Cep_Logradouro.Location = New System.Drawing.Point(7, 184)
        Lbl_Cep_Logradouro.Name = "Lbl_Cep_Logradouro"
        Lbl_Cep_Logradouro.Size = New System.Drawing.Size(72, 15)
        Lbl_Cep_Logradouro.TabIndex = 57
        Lbl_Cep_Logradouro.Text = "Logradouro:"
        Lbl_Cep_Logradouro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Cep_Bairro
        '
        Txt_Id_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Id_Cep_Bairro.Location = New System.Drawing.Point(104, 152)
        Txt_Id_Cep_Bairro.MaxLength = 20
        Txt_Id_Cep_Bairro.Name = "Txt_Id_Cep_Bairro"
        Txt_Id_Cep_Bairro.Size = New System.Drawing.Size(130, 23)
        Txt_Id_Cep_Bairro.TabIndex = 49
        Txt_Id_Cep_Bairro.Text = "0"
        Txt_Id_Cep_Bairro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Cep_Distrito
        '
        Txt_Ds_Cep_Distrito.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Cep_Distrito.BackColor = System.Drawing.SystemColors.Control
        Txt_Ds_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_Ds_Cep_Distrito.Location = New System.Drawing.Point(382, 123)
        Txt_Ds_Cep_Distrito.MaxLength = 255
        Txt_Ds_Cep_Distrito.Name = "Txt_Ds_Cep_Distrito"
        Txt_Ds_Cep_Distrito.ReadOnly = True
        Txt_Ds_Cep_Distrito.Size = New System.Drawing.Size(561, 23)
        Txt_Ds_Cep_Distrito.TabIndex = 47
        Txt_Ds_Cep_Distrito.TabStop = False
        '
        'Lbl_Cep_Cidade
        '
        Lbl_Cep_Cidade.AutoSize = True
        Lbl_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Cep_Cidade.Location = New System.Drawing.Point(7, 97)
        Lbl_Cep_Cidade.Name = "Lbl_Cep_Cidade"
        Lbl_Cep_Cidade.Size = New System.Drawing.Size(47, 15)
        Lbl_Cep_Cidade.TabIndex = 30
        Lbl_Cep_Cidade.Text = "Cidade:"
        Lbl_Cep_Cidade.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Cep_Bairro
        '
        Lbl_Cep_Bairro.AutoSize = True
        Lbl_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Cep_Bairro.Location = New System.Drawing.Point(7, 155)
        Lbl_Cep_Bairro.Name = "Lbl_Cep_Bairro"
        Lbl_Cep_Bairro.Size = New System.Drawing.Size(41, 15)
        Lbl_Cep_Bairro.TabIndex = 48
        Lbl_Cep_Bairro.Text = "Bairro:"
        Lbl_Cep_Bairro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados_Tpg_Estruturas
        '
        Tcl_Dados_Tpg_Estruturas.BackColor = System.Drawing.SystemColors.Control
        Tcl_Dados_Tpg_Estruturas.Controls.Add(Me.Dwg_Ponto_Notavel_Estruturas)
        Tcl_Dados_Tpg_Estruturas.Location = New System.Drawing.Point(4, 24)
        Tcl_Dados_Tpg_Estruturas.Name = "Tcl_Dados_Tpg_Estruturas"
        Tcl_Dados_Tpg_Estruturas.Padding = New System.Windows.Forms.Padding(3)
        Tcl_Dados_Tpg_Estruturas.Size = New System.Drawing.Size(957, 237)
        Tcl_Dados_Tpg_Estruturas.TabIndex = 3
        Tcl_Dados_Tpg_Estruturas.Text = "Estruturas"
        '
        'Dwg_Ponto_Notavel_Estruturas
        '
        Dwg_Ponto_Notavel_Estruturas.AllowUserToAddRows = False
        Dwg_Ponto_Notavel_Estruturas.AllowUserToDeleteRows = False
        Dwg_Ponto_Notavel_Estruturas.AllowUserToOrderColumns = True
        Dwg_Ponto_Notavel_Estruturas.AllowUserToResizeRows = False
        Dwg_Ponto_Notavel_Estruturas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Dwg_Ponto_Notavel_Estruturas.Dock = System.Windows.Forms.DockStyle.Fill
        Dwg_Ponto_Notavel_Estruturas.EnableHeadersVisualStyles = False
        Dwg_Ponto_Notavel_Estruturas.Location = New System.Drawing.Point(3, 3)
        Dwg_Ponto_Notavel_Estruturas.MultiSelect = False
        Dwg_Ponto_Notavel_Estruturas.Name = "Dwg_Ponto_Notavel_Estruturas"
        Dwg_Ponto_Notavel_Estruturas.ReadOnly = True
        Dwg_Ponto_Notavel_Estruturas.RowHeadersVisible = False
        Dwg_Ponto_Notavel_Estruturas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Dwg_Ponto_Notavel_Estruturas.ShowCellErrors = False
        Dwg_Ponto_Notavel_Estruturas.ShowCellToolTips = False
        Dwg_Ponto_Notavel_Estruturas.ShowEditingIcon = False
        Dwg_Ponto_Notavel_Estruturas.ShowRowErrors = False
        Dwg_Ponto_Notavel_Estruturas.Size = New System.Drawing.Size(951, 231)
        Dwg_Ponto_Notavel_Estruturas.TabIndex = 0
        '
        'Tcl_Dados_Tpg_Estruturas_Mat_Car
        '
        Tcl_Dados_Tpg_Estruturas_Mat_Car.BackColor = System.Drawing.SystemColors.Control
        Tcl_Dados_Tpg_Estruturas_Mat_Car.Controls.Add(Me.Dwg_Pn_Estruturas_Mat_Car)
        Tcl_Dados_Tpg_Estruturas_Mat_Car.Location = New System.Drawing.Point(4, 24)
        Tcl_Dados_Tpg_Estruturas_Mat_Car.Name = "Tcl_Dados_Tpg_Estruturas_Mat_Car"
        Tcl_Dados_Tpg_Estruturas_Mat_Car.Padding = New System.Windows.Forms.Padding(3)
        Tcl_Dados_Tpg_Estruturas_Mat_Car.Size = New System.Drawing.Size(957, 237)
        Tcl_Dados_Tpg_Estruturas_Mat_Car.TabIndex = 4
        Tcl_Dados_Tpg_Estruturas_Mat_Car.Text = "Estr.Mat/Caract."
        '
        'Dwg_Pn_Estruturas_Mat_Car
        '
        Dwg_Pn_Estruturas_Mat_Car.AllowUserToAddRows = False
        Dwg_Pn_Estruturas_Mat_Car.AllowUserToDeleteRows = False
        Dwg_Pn_Estruturas_Mat_Car.AllowUserToOrderColumns = True
        Dwg_Pn_Estruturas_Mat_Car.AllowUserToResizeRows = False
        Dwg_Pn_Estruturas_Mat_Car.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Dwg_Pn_Estruturas_Mat_Car.Dock = System.Windows.Forms.DockStyle.Fill
        Dwg_Pn_Estruturas_Mat_Car.EnableHeadersVisualStyles = False
        Dwg_Pn_Estruturas_Mat_Car.Location = New System.Drawing.Point(3, 3)
        Dwg_Pn_Estruturas_Mat_Car.MultiSelect = False
        Dwg_Pn_Estruturas_Mat_Car.Name = "Dwg_Pn_Estruturas_Mat_Car"
        Dwg_Pn_Estruturas_Mat_Car.ReadOnly = True
        Dwg_Pn_Estruturas_Mat_Car.RowHeadersVisible = False
        Dwg_Pn_Estruturas_Mat_Car.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Dwg_Pn_Estruturas_Mat_Car.ShowCellErrors = False
        Dwg_Pn_Estruturas_Mat_Car.ShowCellToolTips = False
        Dwg_Pn_Estruturas_Mat_Car.ShowEditingIcon = False
        Dwg_Pn_Estruturas_Mat_Car.ShowRowErrors = False
        Dwg_Pn_Estruturas_Mat_Car.Size = New System.Drawing.Size(951, 231)
        Dwg_Pn_Estruturas_Mat_Car.TabIndex = 0
        '
        'Tcl_Dados_Tpg_Protecoes
        '
        Tcl_Dados_Tpg_Protecoes.BackColor = System.Drawing.SystemColors.Control
        Tcl_Dados_Tpg_Protecoes.Controls.Add(Me.Dwg_Ponto_Notavel_Protecoes)
        Tcl_Dados_Tpg_Protecoes.Location = New System.Drawing.Point(4, 24)
        Tcl_Dados_Tpg_Protecoes.Name = "Tcl_Dados_Tpg_Protecoes"
        Tcl_Dados_Tpg_Protecoes.Padding = New System.Windows.Forms.Padding(3)
        Tcl_Dados_Tpg_Protecoes.Size = New System.Drawing.Size(957, 237)
        Tcl_Dados_Tpg_Protecoes.TabIndex = 5
        Tcl_Dados_Tpg_Protecoes.Text = "Proteções"
        '
        'Dwg_Ponto_Notavel_Protecoes
        '
        Dwg_Ponto_Notavel_Protecoes.AllowUserToAddRows = False
        Dwg_Ponto_Notavel_Protecoes.AllowUserToDeleteRows = False
        Dwg_Ponto_Notavel_Protecoes.AllowUserToOrderColumns = True
        Dwg_Ponto_Notavel_Protecoes.AllowUserToResizeRows = False
        Dwg_Ponto_Notavel_Protecoes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Dwg_Ponto_Notavel_Protecoes.Dock = System.Windows.Forms.DockStyle.Fill
        Dwg_Ponto_Notavel_Protecoes.EnableHeadersVisualStyles = False
        Dwg_Ponto_Notavel_Protecoes.Location = New System.Drawing.Point(3, 3)
        Dwg_Ponto_Notavel_Protecoes.MultiSelect = False
        Dwg_Ponto_Notavel_Protecoes.Name = "Dwg_Ponto_Notavel_Protecoes"
        Dwg_Ponto_Notavel_Protecoes.ReadOnly = True
        Dwg_Ponto_Notavel_Protecoes.RowHeadersVisible = False
        Dwg_Ponto_Notavel_Protecoes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Dwg_Ponto_Notavel_Protecoes.ShowCellErrors = False
        Dwg_Ponto_Notavel_Protecoes.ShowCellToolTips = False
        Dwg_Ponto_Notavel_Protecoes.ShowEditingIcon = False
        Dwg_Ponto_Notavel_Protecoes.ShowRowErrors = False
        Dwg_Ponto_Notavel_Protecoes.Size = New System.Drawing.Size(951, 231)
        Dwg_Ponto_Notavel_Protecoes.TabIndex = 0
        '
        'Tcl_Dados_Tpg_UsuoMutuo
        '
        Tcl_Dados_Tpg_UsuoMutuo.BackColor = System.Drawing.SystemColors.Control
        Tcl_Dados_Tpg_UsuoMutuo.Controls.Add(Me.Dwg_Ponto_Notavel_Usuo_Mutuo)
        Tcl_Dados_Tpg_UsuoMutuo.Location = New System.Drawing.Point(4, 24)
        Tcl_Dados_Tpg_UsuoMutuo.Name = "Tcl_Dados_Tpg_UsuoMutuo"
        Tcl_Dados_Tpg_UsuoMutuo.Padding = New System.Windows.Forms.Padding(3)
        Tcl_Dados_Tpg_UsuoMutuo.Size = New System.Drawing.Size(957, 237)
        Tcl_Dados_Tpg_UsuoMutuo.TabIndex = 6
        Tcl_Dados_Tpg_UsuoMutuo.Text = "Usuo Mútuo"
        '
        'Dwg_Ponto_Notavel_Usuo_Mutuo
        '
        Dwg_Ponto_Notavel_Usuo_Mutuo.AllowUserToAddRows = False
        Dwg_Ponto_Notavel_Usuo_Mutuo.AllowUserToDeleteRows = False
        Dwg_Ponto_Notavel_Usuo_Mutuo.AllowUserToOrderColumns = True
        Dwg_Ponto_Notavel_Usuo_Mutuo.AllowUserToResizeRows = False
        Dwg_Ponto_Notavel_Usuo_Mutuo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Dwg_Ponto_Notavel_Usuo_Mutuo.Dock = System.Windows.Forms.DockStyle.Fill
        Dwg_Ponto_Notavel_Usuo_Mutuo.EnableHeadersVisualStyles = False
        Dwg_Ponto_Notavel_Usuo_Mutuo.Location = New System.Drawing.Point(3, 3)
        Dwg_Ponto_Notavel_Usuo_Mutuo.MultiSelect = False
        Dwg_Ponto_Notavel_Usuo_Mutuo.Name = "Dwg_Ponto_Notavel_Usuo_Mutuo"
        Dwg_Ponto_Notavel_Usuo_Mutuo.ReadOnly = True
        Dwg_Ponto_Notavel_Usuo_Mutuo.RowHeadersVisible = False
        Dwg_Ponto_Notavel_Usuo_Mutuo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Dwg_Ponto_Notavel_Usuo_Mutuo.ShowCellErrors = False
        Dwg_Ponto_Notavel_Usuo_Mutuo.ShowCellToolTips = False
        Dwg_Ponto_Notavel_Usuo_Mutuo.ShowEditingIcon = False
        Dwg_Ponto_Notavel_Usuo_Mutuo.ShowRowErrors = False
        Dwg_Ponto_Notavel_Usuo_Mutuo.Size = New System.Drawing.Size(951, 231)
        Dwg_Ponto_Notavel_Usuo_Mutuo.TabIndex = 0
        '
        'Tcl_Dados_Tpg_PontosApoio
        '
        Tcl_Dados_Tpg_PontosApoio.BackColor = System.Drawing.SystemColors.Control
        Tcl_Dados_Tpg_PontosApoio.Controls.Add(Me.Dwg_Ponto_Notavel_Rel)
        Tcl_Dados_Tpg_PontosApoio.Location = New System.Drawing.Point(4, 24)
        Tcl_Dados_Tpg_PontosApoio.Name = "Tcl_Dados_Tpg_PontosApoio"
        Tcl_Dados_Tpg_PontosApoio.Padding = New System.Windows.Forms.Padding(3)
        Tcl_Dados_Tpg_PontosApoio.Size = New System.Drawing.Size(957, 237)
        Tcl_Dados_Tpg_PontosApoio.TabIndex = 7
        Tcl_Dados_Tpg_PontosApoio.Text = "Pontos Apoio"
        '
        'Dwg_Ponto_Notavel_Rel
        '
        Dwg_Ponto_Notavel_Rel.AllowUserToAddRows = False
        Dwg_Ponto_Notavel_Rel.AllowUserToDeleteRows = False
        Dwg_Ponto_Notavel_Rel.AllowUserToOrderColumns = True
        Dwg_Ponto_Notavel_Rel.AllowUserToResizeRows = False
        Dwg_Ponto_Notavel_Rel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Dwg_Ponto_Notavel_Rel.Dock = System.Windows.Forms.DockStyle.Fill
        Dwg_Ponto_Notavel_Rel.EnableHeadersVisualStyles = False
        Dwg_Ponto_Notavel_Rel.Location = New System.Drawing.Point(3, 3)
        Dwg_Ponto_Notavel_Rel.MultiSelect = False
        Dwg_Ponto_Notavel_Rel.Name = "Dwg_Ponto_Notavel_Rel"
        Dwg_Ponto_Notavel_Rel.ReadOnly = True
        Dwg_Ponto_Notavel_Rel.RowHeadersVisible = False
        Dwg_Ponto_Notavel_Rel.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Dwg_Ponto_Notavel_Rel.ShowCellErrors = False
        Dwg_Ponto_Notavel_Rel.ShowCellToolTips = False
        Dwg_Ponto_Notavel_Rel.ShowEditingIcon = False
        Dwg_Ponto_Notavel_Rel.ShowRowErrors = False
        Dwg_Ponto_Notavel_Rel.Size = New System.Drawing.Size(951, 231)
        Dwg_Ponto_Notavel_Rel.TabIndex = 0
        '
        'Tcl_Dados_Tpg_Coordenadas
        '
        Tcl_Dados_Tpg_Coordenadas.BackColor = System.Drawing.SystemColors.Control
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Lbl_Arquivo_Simbologia)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Lbl_Texto)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_Texto)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_Arquivo_Simbologia)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Btn_Angulo_Texto)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Btn_Fixar_Texto)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Btn_Angulo_Desenho)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Btn_Fixar_Desenho)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Btn_No_Real)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Btn_No_Texto)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Btn_No_Desenho)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_T_Fixar)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_D_Fixar)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_T_Angulo)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_D_Angulo)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_T_Noy)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Lbl_T_Noy)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_T_Nox)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Lbl_T_Nox)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_D_Noy)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Lbl_D_Noy)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_D_Nox)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Lbl_D_Nox)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_R_Noy)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Lbl_R_Noy)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Txt_R_Nox)
        Tcl_Dados_Tpg_Coordenadas.Controls.Add(Lbl_R_Nox)
        Tcl_Dados_Tpg_Coordenadas.Location = New System.Drawing.Point(4, 24)
        Tcl_Dados_Tpg_Coordenadas.Name = "Tcl_Dados_Tpg_Coordenadas"
        Tcl_Dados_Tpg_Coordenadas.Padding = New System.Windows.Forms.Padding(3)
        Tcl_Dados_Tpg_Coordenadas.Size = New System.Drawing.Size(957, 237)
        Tcl_Dados_Tpg_Coordenadas.TabIndex = 8
        Tcl_Dados_Tpg_Coordenadas.Text = "Coordenadas"
        '
        'Lbl_Arquivo_Simbologia
        '
        Lbl_Arquivo_Simbologia.AutoSize = True
        Lbl_Arquivo_Simbologia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Arquivo_Simbologia.Location = New System.Drawing.Point(12, 126)
        Lbl_Arquivo_Simbologia.Name = "Lbl_Arquivo_Simbologia"
        Lbl_Arquivo_Simbologia.Size = New System.Drawing.Size(92, 15)
        Lbl_Arquivo_Simbologia.TabIndex = 25
        Lbl_Arquivo_Simbologia.Text = "Arq.Simbologia:"
        Lbl_Arquivo_Simbologia.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Texto
        '
        Lbl_Texto.AutoSize = True
        Lbl_Texto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_Texto.Location = New System.Drawing.Point(12, 97)
        Lbl_Texto.Name = "Lbl_Texto"
        Lbl_Texto.Size = New System.Drawing.Size(71, 15)
        Lbl_Texto.TabIndex = 23
        Lbl_Texto.Text = "Texto Mapa:"
        Lbl_Texto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Texto
        '
        Txt_Texto.BackColor = System.Drawing.SystemColors.Control
        Txt_Texto.Location = New System.Drawing.Point(112, 93)
        Txt_Texto.MaxLength = 255
        Txt_Texto.Name = "Txt_Texto"
        Txt_Texto.ReadOnly = True
        Txt_Texto.Size = New System.Drawing.Size(543, 23)
        Txt_Texto.TabIndex = 24
        Txt_Texto.TabStop = False
        '
        'Txt_Arquivo_Simbologia
        '
        Txt_Arquivo_Simbologia.Location = New System.Drawing.Point(112, 122)
        Txt_Arquivo_Simbologia.Name = "Txt_Arquivo_Simbologia"
        Txt_Arquivo_Simbologia.ReadOnly = True
        Txt_Arquivo_Simbologia.Size = New System.Drawing.Size(543, 23)
        Txt_Arquivo_Simbologia.TabIndex = 26
        Txt_Arquivo_Simbologia.TabStop = False
        '
        'Txt_T_Fixar
        '
        Txt_T_Fixar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_T_Fixar.Location = New System.Drawing.Point(544, 64)
        Txt_T_Fixar.MaxLength = 20
        Txt_T_Fixar.Name = "Txt_T_Fixar"
        Txt_T_Fixar.Size = New System.Drawing.Size(111, 23)
        Txt_T_Fixar.TabIndex = 22
        Txt_T_Fixar.Text = "3"
        Txt_T_Fixar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_D_Fixar
        '
        Txt_D_Fixar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_D_Fixar.Location = New System.Drawing.Point(544, 35)
        Txt_D_Fixar.MaxLength = 20
        Txt_D_Fixar.Name = "Txt_D_Fixar"
        Txt_D_Fixar.Size = New System.Drawing.Size(111, 23)
        Txt_D_Fixar.TabIndex = 13
        Txt_D_Fixar.Text = "3"
        Txt_D_Fixar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_T_Angulo
        '
        Txt_T_Angulo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_T_Angulo.Location = New System.Drawing.Point(404, 64)
        Txt_T_Angulo.MaxLength = 20
        Txt_T_Angulo.Name = "Txt_T_Angulo"
        Txt_T_Angulo.Size = New System.Drawing.Size(111, 23)
        Txt_T_Angulo.TabIndex = 20
        Txt_T_Angulo.Text = "0,00"
        Txt_T_Angulo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_D_Angulo
        '
        Txt_D_Angulo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_D_Angulo.Location = New System.Drawing.Point(404, 35)
        Txt_D_Angulo.MaxLength = 20
        Txt_D_Angulo.Name = "Txt_D_Angulo"
        Txt_D_Angulo.Size = New System.Drawing.Size(111, 23)
        Txt_D_Angulo.TabIndex = 11
        Txt_D_Angulo.Text = "0,00"
        Txt_D_Angulo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_T_Noy
        '
        Txt_T_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_T_Noy.Location = New System.Drawing.Point(255, 64)
        Txt_T_Noy.MaxLength = 20
        Txt_T_Noy.Name = "Txt_T_Noy"
        Txt_T_Noy.Size = New System.Drawing.Size(111, 23)
        Txt_T_Noy.TabIndex = 18
        Txt_T_Noy.Text = "0,000"
        Txt_T_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_T_Noy
        '
        Lbl_T_Noy.AutoSize = True
        Lbl_T_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_T_Noy.Location = New System.Drawing.Point(232, 68)
        Lbl_T_Noy.Name = "Lbl_T_Noy"
        Lbl_T_Noy.Size = New System.Drawing.Size(17, 15)
        Lbl_T_Noy.TabIndex = 17
        Lbl_T_Noy.Text = "Y:"
        Lbl_T_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_T_Nox
        '
        Txt_T_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_T_Nox.Location = New System.Drawing.Point(112, 64)
        Txt_T_Nox.MaxLength = 20
        Txt_T_Nox.Name = "Txt_T_Nox"
        Txt_T_Nox.Size = New System.Drawing.Size(111, 23)
        Txt_T_Nox.TabIndex = 16
        Txt_T_Nox.Text = "0,000"
        Txt_T_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_T_Nox
        '
        Lbl_T_Nox.AutoSize = True
        Lbl_T_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_T_Nox.Location = New System.Drawing.Point(89, 68)
        Lbl_T_Nox.Name = "Lbl_T_Nox"
        Lbl_T_Nox.Size = New System.Drawing.Size(17, 15)
        Lbl_T_Nox.TabIndex = 15
        Lbl_T_Nox.Text = "X:"
        Lbl_T_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_D_Noy
        '
        Txt_D_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_D_Noy.Location = New System.Drawing.Point(255, 35)
        Txt_D_Noy.MaxLength = 20
        Txt_D_Noy.Name = "Txt_D_Noy"
        Txt_D_Noy.Size = New System.Drawing.Size(111, 23)
        Txt_D_Noy.TabIndex = 9
        Txt_D_Noy.Text = "0,000"
        Txt_D_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_D_Noy
        '
        Lbl_D_Noy.AutoSize = True
        Lbl_D_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_D_Noy.Location = New System.Drawing.Point(232, 39)
        Lbl_D_Noy.Name = "Lbl_D_Noy"
        Lbl_D_Noy.Size = New System.Drawing.Size(17, 15)
        Lbl_D_Noy.TabIndex = 8
        Lbl_D_Noy.Text = "Y:"
        Lbl_D_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_D_Nox
        '
        Txt_D_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_D_Nox.Location = New System.Drawing.Point(112, 35)
        Txt_D_Nox.MaxLength = 20
        Txt_D_Nox.Name = "Txt_D_Nox"
        Txt_D_Nox.Size = New System.Drawing.Size(111, 23)
        Txt_D_Nox.TabIndex = 7
        Txt_D_Nox.Text = "0,000"
        Txt_D_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_D_Nox
        '
        Lbl_D_Nox.AutoSize = True
        Lbl_D_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_D_Nox.Location = New System.Drawing.Point(89, 39)
        Lbl_D_Nox.Name = "Lbl_D_Nox"
        Lbl_D_Nox.Size = New System.Drawing.Size(17, 15)
        Lbl_D_Nox.TabIndex = 6
        Lbl_D_Nox.Text = "X:"
        Lbl_D_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_R_Noy
        '
        Txt_R_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_R_Noy.Location = New System.Drawing.Point(255, 6)
        Txt_R_Noy.MaxLength = 20
        Txt_R_Noy.Name = "Txt_R_Noy"
        Txt_R_Noy.Size = New System.Drawing.Size(111, 23)
        Txt_R_Noy.TabIndex = 4
        Txt_R_Noy.Text = "0,000"
        Txt_R_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_R_Noy
        '
        Lbl_R_Noy.AutoSize = True
        Lbl_R_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_R_Noy.Location = New System.Drawing.Point(232, 10)
        Lbl_R_Noy.Name = "Lbl_R_Noy"
        Lbl_R_Noy.Size = New System.Drawing.Size(17, 15)
        Lbl_R_Noy.TabIndex = 3
        Lbl_R_Noy.Text = "Y:"
        Lbl_R_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_R_Nox
        '
        Txt_R_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Txt_R_Nox.Location = New System.Drawing.Point(112, 6)
        Txt_R_Nox.MaxLength = 20
        Txt_R_Nox.Name = "Txt_R_Nox"
        Txt_R_Nox.Size = New System.Drawing.Size(111, 23)
        Txt_R_Nox.TabIndex = 2
        Txt_R_Nox.Text = "0,000"
        Txt_R_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_R_Nox
        '
        Lbl_R_Nox.AutoSize = True
        Lbl_R_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_R_Nox.Location = New System.Drawing.Point(89, 10)
        Lbl_R_Nox.Name = "Lbl_R_Nox"
        Lbl_R_Nox.Size = New System.Drawing.Size(17, 15)
        Lbl_R_Nox.TabIndex = 1
        Lbl_R_Nox.Text = "X:"
        Lbl_R_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados_Tpg_MCPSE
        '
        Tcl_Dados_Tpg_MCPSE.BackColor = System.Drawing.SystemColors.Control
        Tcl_Dados_Tpg_MCPSE.Controls.Add(Me.Tlp_Mcpse)
        Tcl_Dados_Tpg_MCPSE.Location = New System.Drawing.Point(4, 24)
        Tcl_Dados_Tpg_MCPSE.Name = "Tcl_Dados_Tpg_MCPSE"
        Tcl_Dados_Tpg_MCPSE.Size = New System.Drawing.Size(957, 237)
        Tcl_Dados_Tpg_MCPSE.TabIndex = 9
        Tcl_Dados_Tpg_MCPSE.Text = "Contábil"
        '
        'Tlp_Mcpse
        '
        Tlp_Mcpse.ColumnCount = 1
        Tlp_Mcpse.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Tlp_Mcpse.Controls.Add(Me.Tlp_Mcpse_Atributos, 0, 1)
        Tlp_Mcpse.Controls.Add(Me.Pnl_Mcpse, 0, 0)
        Tlp_Mcpse.Dock = System.Windows.Forms.DockStyle.Fill
        Tlp_Mcpse.Location = New System.Drawing.Point(0, 0)
        Tlp_Mcpse.Margin = New System.Windows.Forms.Padding(0)
        Tlp_Mcpse.Name = "Tlp_Mcpse"
        Tlp_Mcpse.RowCount = 2
        Tlp_Mcpse.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Tlp_Mcpse.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Tlp_Mcpse.Size = New System.Drawing.Size(957, 237)
        Tlp_Mcpse.TabIndex = 0
        '
        'Tlp_Mcpse_Atributos
        '
        Tlp_Mcpse_Atributos.ColumnCount = 2
        Tlp_Mcpse_Atributos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Tlp_Mcpse_Atributos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Tlp_Mcpse_Atributos.Controls.Add(Me.Pnl_Mcpse_Atributos, 1, 0)
        Tlp_Mcpse_Atributos.Controls.Add(Me.Pnl_Mcpse_Tipo, 0, 0)
        Tlp_Mcpse_Atributos.Dock = System.Windows.Forms.DockStyle.Fill
        Tlp_Mcpse_Atributos.Location = New System.Drawing.Point(0, 40)
        Tlp_Mcpse_Atributos.Margin = New System.Windows.Forms.Padding(0)
        Tlp_Mcpse_Atributos.Name = "Tlp_Mcpse_Atributos"
        Tlp_Mcpse_Atributos.RowCount = 1
        Tlp_Mcpse_Atributos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Tlp_Mcpse_Atributos.Size = New System.Drawing.Size(957, 197)
        Tlp_Mcpse_Atributos.TabIndex = 1
        '
        'Pnl_Mcpse_Atributos
        '
        Pnl_Mcpse_Atributos.Controls.Add(Me.Txt_Ds_A6)
        Pnl_Mcpse_Atributos.Controls.Add(Me.Txt_A6)
        Pnl_Mcpse_Atributos.Controls.Add(Me.Lbl_A1)
        Pnl_Mcpse_Atributos.Controls.Add(Me.Lbl_A6)
        Pnl_Mcpse_Atributos.Controls.Add(Me.Txt_A1)
        Pnl_Mcpse_Atributos.Controls.Add(Me.Txt_Ds_A5)
        Pnl_Mcpse_Atributos.Controls.Add(Me.Txt_Ds_A1)
        Pnl_Mcpse_Atributos.Controls.Add(Me.Txt_A5)
        Pnl_Mcpse_Atributos.Controls.Add(Me.Lbl_A2)
        Pnl_Mcpse_Atributos.Controls.Add(Me.Lbl_A5)
        Pnl_Mcpse_Atributos.Controls.Add(Me.Txt_A2)
        Pnl_Mcpse_Atributos.Controls.Add(Me.Txt_Ds_A4)
        Pnl_Mcpse_Atributos.Controls.Add(Me.Txt_Ds_A2)
        Pnl_Mcpse_Atributos.Controls.Add(Me.Txt_A4)
        Pnl_Mcpse_Atributos.Controls.Add(Me.Lbl_A3)
        Pnl_Mcpse_Atributos.Controls.Add(Me.Lbl_A4)
        Pnl_Mcpse_Atributos.Controls.Add(Me.Txt_A3)
        Pnl_Mcpse_Atributos.Controls.Add(Me.Txt_Ds_A3)
        Pnl_Mcpse_Atributos.Dock = System.Windows.Forms.DockStyle.Fill
        Pnl_Mcpse_Atributos.Location = New System.Drawing.Point(478, 0)
        Pnl_Mcpse_Atributos.Margin = New System.Windows.Forms.Padding(0)
        Pnl_Mcpse_Atributos.Name = "Pnl_Mcpse_Atributos"
        Pnl_Mcpse_Atributos.Size = New System.Drawing.Size(479, 197)
        Pnl_Mcpse_Atributos.TabIndex = 1
        '
        'Txt_Ds_A6
        '
        Txt_Ds_A6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_A6.Location = New System.Drawing.Point(70, 116)
        Txt_Ds_A6.MaxLength = 255
        Txt_Ds_A6.Name = "Txt_Ds_A6"
        Txt_Ds_A6.ReadOnly = True
        Txt_Ds_A6.Size = New System.Drawing.Size(403, 23)
        Txt_Ds_A6.TabIndex = 17
        Txt_Ds_A6.TabStop = False
        '
        'Txt_A6
        '
        Txt_A6.Location = New System.Drawing.Point(36, 116)
        Txt_A6.MaxLength = 2
        Txt_A6.Name = "Txt_A6"
        Txt_A6.ReadOnly = True
        Txt_A6.Size = New System.Drawing.Size(35, 23)
        Txt_A6.TabIndex = 16
        Txt_A6.TabStop = False
        Txt_A6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A1
        '
        Lbl_A1.AutoSize = True
        Lbl_A1.Location = New System.Drawing.Point(6, 10)
        Lbl_A1.Name = "Lbl_A1"
        Lbl_A1.Size = New System.Drawing.Size(24, 15)
        Lbl_A1.TabIndex = 0
        Lbl_A1.Text = "A1:"
        '
        'Lbl_A6
        '
        Lbl_A6.AutoSize = True
        Lbl_A6.Location = New System.Drawing.Point(6, 120)
        Lbl_A6.Name = "Lbl_A6"
        Lbl_A6.Size = New System.Drawing.Size(24, 15)
        Lbl_A6.TabIndex = 15
        Lbl_A6.Text = "A6:"
        '
        'Txt_A1
        '
        Txt_A1.Location = New System.Drawing.Point(36, 6)
        Txt_A1.MaxLength = 2
        Txt_A1.Name = "Txt_A1"
        Txt_A1.ReadOnly = True
        Txt_A1.Size = New System.Drawing.Size(35, 23)
        Txt_A1.TabIndex = 1
        Txt_A1.TabStop = False
        Txt_A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_A5
        '
        Txt_Ds_A5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_A5.Location = New System.Drawing.Point(70, 94)
        Txt_Ds_A5.MaxLength = 255
        Txt_Ds_A5.Name = "Txt_Ds_A5"
        Txt_Ds_A5.ReadOnly = True
        Txt_Ds_A5.Size = New System.Drawing.Size(403, 23)
        Txt_Ds_A5.TabIndex = 14
        Txt_Ds_A5.TabStop = False
        '
        'Txt_Ds_A1
        '
        Txt_Ds_A1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_A1.Location = New System.Drawing.Point(70, 6)
        Txt_Ds_A1.MaxLength = 255
        Txt_Ds_A1.Name = "Txt_Ds_A1"
        Txt_Ds_A1.ReadOnly = True
        Txt_Ds_A1.Size = New System.Drawing.Size(403, 23)
        Txt_Ds_A1.TabIndex = 2
        Txt_Ds_A1.TabStop = False
        '
        'Txt_A5
        '
        Txt_A5.Location = New System.Drawing.Point(36, 94)
        Txt_A5.MaxLength = 2
        Txt_A5.Name = "Txt_A5"
        Txt_A5.ReadOnly = True
        Txt_A5.Size = New System.Drawing.Size(35, 23)
        Txt_A5.TabIndex = 13
        Txt_A5.TabStop = False
        Txt_A5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A2
        '
        Lbl_A2.AutoSize = True
        Lbl_A2.Location = New System.Drawing.Point(6, 32)
        Lbl_A2.Name = "Lbl_A2"
        Lbl_A2.Size = New System.Drawing.Size(24, 15)
        Lbl_A2.TabIndex = 3
        Lbl_A2.Text = "A2:"
        '
        'Lbl_A5
        '
        Lbl_A5.AutoSize = True
        Lbl_A5.Location = New System.Drawing.Point(6, 98)
        Lbl_A5.Name = "Lbl_A5"
        Lbl_A5.Size = New System.Drawing.Size(24, 15)
        Lbl_A5.TabIndex = 12
        Lbl_A5.Text = "A5:"
        '
        'Txt_A2
        '
        Txt_A2.Location = New System.Drawing.Point(36, 28)
        Txt_A2.MaxLength = 2
        Txt_A2.Name = "Txt_A2"
        Txt_A2.ReadOnly = True
        Txt_A2.Size = New System.Drawing.Size(35, 23)
        Txt_A2.TabIndex = 4
        Txt_A2.TabStop = False
        Txt_A2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_A4
        '
        Txt_Ds_A4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_A4.Location = New System.Drawing.Point(70, 72)
        Txt_Ds_A4.MaxLength = 255
        Txt_Ds_A4.Name = "Txt_Ds_A4"
        Txt_Ds_A4.ReadOnly = True
        Txt_Ds_A4.Size = New System.Drawing.Size(403, 23)
        Txt_Ds_A4.TabIndex = 11
        Txt_Ds_A4.TabStop = False
        '
        'Txt_Ds_A2
        '
        Txt_Ds_A2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_A2.Location = New System.Drawing.Point(70, 28)
        Txt_Ds_A2.MaxLength = 255
        Txt_Ds_A2.Name = "Txt_Ds_A2"
        Txt_Ds_A2.ReadOnly = True
        Txt_Ds_A2.Size = New System.Drawing.Size(403, 23)
        Txt_Ds_A2.TabIndex = 5
        Txt_Ds_A2.TabStop = False
        '
        'Txt_A4
        '
        Txt_A4.Location = New System.Drawing.Point(36, 72)
        Txt_A4.MaxLength = 2
        Txt_A4.Name = "Txt_A4"
        Txt_A4.ReadOnly = True
        Txt_A4.Size = New System.Drawing.Size(35, 23)
        Txt_A4.TabIndex = 10
        Txt_A4.TabStop = False
        Txt_A4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A3
        '
        Lbl_A3.AutoSize = True
        Lbl_A3.Location = New System.Drawing.Point(6, 54)
        Lbl_A3.Name = "Lbl_A3"
        Lbl_A3.Size = New System.Drawing.Size(24, 15)
        Lbl_A3.TabIndex = 6
        Lbl_A3.Text = "A3:"
        '
        'Lbl_A4
        '
        Lbl_A4.AutoSize = True
        Lbl_A4.Location = New System.Drawing.Point(6, 76)
        Lbl_A4.Name = "Lbl_A4"
        Lbl_A4.Size = New System.Drawing.Size(24, 15)
        Lbl_A4.TabIndex = 9
        Lbl_A4.Text = "A4:"
        '
        'Txt_A3
        '
        Txt_A3.Location = New System.Drawing.Point(36, 50)
        Txt_A3.MaxLength = 2
        Txt_A3.Name = "Txt_A3"
        Txt_A3.ReadOnly = True
        Txt_A3.Size = New System.Drawing.Size(35, 23)
        Txt_A3.TabIndex = 7
        Txt_A3.TabStop = False
        Txt_A3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_A3
        '
        Txt_Ds_A3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_A3.Location = New System.Drawing.Point(70, 50)
        Txt_Ds_A3.MaxLength = 255
        Txt_Ds_A3.Name = "Txt_Ds_A3"
        Txt_Ds_A3.ReadOnly = True
        Txt_Ds_A3.Size = New System.Drawing.Size(403, 23)
        Txt_Ds_A3.TabIndex = 8
        Txt_Ds_A3.TabStop = False
        '
        'Pnl_Mcpse_Tipo
        '
        Pnl_Mcpse_Tipo.Controls.Add(Me.Txt_Ds_Sc)
        Pnl_Mcpse_Tipo.Controls.Add(Me.Txt_Tuc)
        Pnl_Mcpse_Tipo.Controls.Add(Me.Txt_Sc)
        Pnl_Mcpse_Tipo.Controls.Add(Me.Lbl_Ti)
        Pnl_Mcpse_Tipo.Controls.Add(Me.Lbl_Sc)
        Pnl_Mcpse_Tipo.Controls.Add(Me.Txt_Ti)
        Pnl_Mcpse_Tipo.Controls.Add(Me.Txt_Ds_Uar)
        Pnl_Mcpse_Tipo.Controls.Add(Me.Txt_Ds_Ti)
        Pnl_Mcpse_Tipo.Controls.Add(Me.Txt_Uar)
        Pnl_Mcpse_Tipo.Controls.Add(Me.Lbl_Cm)
        Pnl_Mcpse_Tipo.Controls.Add(Me.Lbl_Uar)
        Pnl_Mcpse_Tipo.Controls.Add(Me.Txt_Cm)
        Pnl_Mcpse_Tipo.Controls.Add(Me.Txt_Ds_Cm)
        Pnl_Mcpse_Tipo.Controls.Add(Me.Lbl_Tuc)
        Pnl_Mcpse_Tipo.Controls.Add(Me.Txt_Ds_Tuc)
        Pnl_Mcpse_Tipo.Dock = System.Windows.Forms.DockStyle.Fill
        Pnl_Mcpse_Tipo.Location = New System.Drawing.Point(0, 0)
        Pnl_Mcpse_Tipo.Margin = New System.Windows.Forms.Padding(0)
        Pnl_Mcpse_Tipo.Name = "Pnl_Mcpse_Tipo"
        Pnl_Mcpse_Tipo.Size = New System.Drawing.Size(478, 197)
        Pnl_Mcpse_Tipo.TabIndex = 0
        '
        'Txt_Ds_Sc
        '
        Txt_Ds_Sc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Sc.Location = New System.Drawing.Point(89, 72)
        Txt_Ds_Sc.MaxLength = 255
        Txt_Ds_Sc.Name = "Txt_Ds_Sc"
        Txt_Ds_Sc.ReadOnly = True
        Txt_Ds_Sc.Size = New System.Drawing.Size(382, 23)
        Txt_Ds_Sc.TabIndex = 11
        Txt_Ds_Sc.TabStop = False
        '
        'Txt_Tuc
        '
        Txt_Tuc.Location = New System.Drawing.Point(44, 6)
        Txt_Tuc.MaxLength = 3
        Txt_Tuc.Name = "Txt_Tuc"
        Txt_Tuc.ReadOnly = True
        Txt_Tuc.Size = New System.Drawing.Size(46, 23)
        Txt_Tuc.TabIndex = 1
        Txt_Tuc.TabStop = False
        Txt_Tuc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sc
        '
        Txt_Sc.Location = New System.Drawing.Point(44, 72)
        Txt_Sc.MaxLength = 2
        Txt_Sc.Name = "Txt_Sc"
        Txt_Sc.ReadOnly = True
        Txt_Sc.Size = New System.Drawing.Size(46, 23)
        Txt_Sc.TabIndex = 10
        Txt_Sc.TabStop = False
        Txt_Sc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ti
        '
        Lbl_Ti.AutoSize = True
        Lbl_Ti.Location = New System.Drawing.Point(6, 54)
        Lbl_Ti.Name = "Lbl_Ti"
        Lbl_Ti.Size = New System.Drawing.Size(19, 15)
        Lbl_Ti.TabIndex = 6
        Lbl_Ti.Text = "TI:"
        '
        'Lbl_Sc
        '
        Lbl_Sc.AutoSize = True
        Lbl_Sc.Location = New System.Drawing.Point(6, 76)
        Lbl_Sc.Name = "Lbl_Sc"
        Lbl_Sc.Size = New System.Drawing.Size(30, 15)
        Lbl_Sc.TabIndex = 9
        Lbl_Sc.Text = "S.C.:"
        '
        'Txt_Ti
        '
        Txt_Ti.Location = New System.Drawing.Point(44, 50)
        Txt_Ti.MaxLength = 2
        Txt_Ti.Name = "Txt_Ti"
        Txt_Ti.ReadOnly = True
        Txt_Ti.Size = New System.Drawing.Size(46, 23)
        Txt_Ti.TabIndex = 7
        Txt_Ti.TabStop = False
        Txt_Ti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Uar
        '
        Txt_Ds_Uar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Uar.Location = New System.Drawing.Point(89, 94)
        Txt_Ds_Uar.MaxLength = 255
        Txt_Ds_Uar.Name = "Txt_Ds_Uar"
        Txt_Ds_Uar.ReadOnly = True
        Txt_Ds_Uar.Size = New System.Drawing.Size(382, 23)
        Txt_Ds_Uar.TabIndex = 14
        Txt_Ds_Uar.TabStop = False
        '
        'Txt_Ds_Ti
        '
        Txt_Ds_Ti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Ti.Location = New System.Drawing.Point(89, 50)
        Txt_Ds_Ti.MaxLength = 255
        Txt_Ds_Ti.Name = "Txt_Ds_Ti"
        Txt_Ds_Ti.ReadOnly = True
        Txt_Ds_Ti.Size = New System.Drawing.Size(382, 23)
        Txt_Ds_Ti.TabIndex = 8
        Txt_Ds_Ti.TabStop = False
        '
        'Txt_Uar
        '
        Txt_Uar.Location = New System.Drawing.Point(44, 94)
        Txt_Uar.MaxLength = 6
        Txt_Uar.Name = "Txt_Uar"
        Txt_Uar.ReadOnly = True
        Txt_Uar.Size = New System.Drawing.Size(46, 23)
        Txt_Uar.TabIndex = 13
        Txt_Uar.TabStop = False
        Txt_Uar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Cm
        '
        Lbl_Cm.AutoSize = True
        Lbl_Cm.Location = New System.Drawing.Point(6, 32)
        Lbl_Cm.Name = "Lbl_Cm"
        Lbl_Cm.Size = New System.Drawing.Size(29, 15)
        Lbl_Cm.TabIndex = 3
        Lbl_Cm.Text = "CM:"
        '
        'Lbl_Uar
        '
        Lbl_Uar.AutoSize = True
        Lbl_Uar.Location = New System.Drawing.Point(6, 98)
        Lbl_Uar.Name = "Lbl_Uar"
        Lbl_Uar.Size = New System.Drawing.Size(33, 15)
        Lbl_Uar.TabIndex = 12
        Lbl_Uar.Text = "UAR:"
        '
        'Txt_Cm
        '
        Txt_Cm.Location = New System.Drawing.Point(44, 28)
        Txt_Cm.MaxLength = 3
        Txt_Cm.Name = "Txt_Cm"
        Txt_Cm.ReadOnly = True
        Txt_Cm.Size = New System.Drawing.Size(46, 23)
        Txt_Cm.TabIndex = 4
        Txt_Cm.TabStop = False
        Txt_Cm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Cm
        '
        Txt_Ds_Cm.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Txt_Ds_Cm.Location = New System.Drawing.Point(89, 28)
        Txt_Ds_Cm.MaxLength = 255
        Txt_Ds_Cm.Name = "Txt_Ds_Cm"
        Txt_Ds_Cm.ReadOnly = True
        Txt_Ds_Cm.Size = New System.Drawing.Size(382, 23)
        Txt_Ds_Cm.TabIndex = 5
        Txt_Ds_Cm.TabStop = False
        '
        'Lbl_Tuc
        '
        Lbl_Tuc.AutoSize = True
        Lbl_Tuc.Location = New System.Drawing.Point(6, 10)
        Lbl_Tuc.Name = "Lbl_Tuc"
        Lbl_Tuc.Size = New System.Drawing.Size(32, 15)
        Lbl_Tuc.TabIndex = 0
        Lbl_Tuc.Text = "TUC:"
    End Sub
#End Region


End Class
