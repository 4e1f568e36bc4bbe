Partial Class Frm_Cadastro_Un_Compensador_Reativo
    Inherits System.Windows.Forms.Form

    'Obrigatória pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Txt_Sg_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Proprietario
        '
        Me.Txt_Ds_Proprietario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario.Location = New System.Drawing.Point(419, 123)
        Me.Txt_Ds_Proprietario.MaxLength = 255
        Me.Txt_Ds_Proprietario.Name = "Txt_Ds_Proprietario"
        Me.Txt_Ds_Proprietario.ReadOnly = True
        Me.Txt_Ds_Proprietario.Size = New System.Drawing.Size(519, 23)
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
        Me.Txt_Sg_Subestacao.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Subestacao.MaxLength = 20
        Me.Txt_Sg_Subestacao.Name = "Txt_Sg_Subestacao"
        Me.Txt_Sg_Subestacao.ReadOnly = True
        Me.Txt_Sg_Subestacao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Subestacao.TabIndex = 18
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
        Me.Lbl_Subestacao.Location = New System.Drawing.Point(7, 39)
        Me.Lbl_Subestacao.Name = "Lbl_Subestacao"
        Me.Lbl_Subestacao.Size = New System.Drawing.Size(70, 15)
        Me.Lbl_Subestacao.TabIndex = 10
        Me.Lbl_Subestacao.Text = "Subestação:"
        Me.Lbl_Subestacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Subestacao
        '
        Me.Txt_Ds_Subestacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Subestacao.Location = New System.Drawing.Point(487, 36)
        Me.Txt_Ds_Subestacao.MaxLength = 255
        Me.Txt_Ds_Subestacao.Name = "Txt_Ds_Subestacao"
        Me.Txt_Ds_Subestacao.ReadOnly = True
        Me.Txt_Ds_Subestacao.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Subestacao.TabIndex = 19
        Me.Txt_Ds_Subestacao.TabStop = False
        '
        'Txt_Id_Subestacao
        '
        Me.Txt_Id_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Subestacao.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Subestacao.MaxLength = 20
        Me.Txt_Id_Subestacao.Name = "Txt_Id_Subestacao"
        Me.Txt_Id_Subestacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Subestacao.TabIndex = 11
        Me.Txt_Id_Subestacao.Text = "0"
        Me.Txt_Id_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Tpg_Coordenadas
        '
        Me.Tcl_Dados_Tpg_Coordenadas.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Texto)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Arquivo_Simbologia)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Posicao)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Posicao)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Sg_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Ds_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_Id_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Angulo_Texto)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Fixar_Texto)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Angulo_Desenho)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Fixar_Desenho)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Fonte)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Texto)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Desenho)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_T_Fixar)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_D_Fixar)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_T_Angulo)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_D_Angulo)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_T_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_T_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_T_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_T_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_D_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_D_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_D_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_D_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_F_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_F_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_F_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_F_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Coordenadas.Name = "Tcl_Dados_Tpg_Coordenadas"
        Me.Tcl_Dados_Tpg_Coordenadas.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Coordenadas.Size = New System.Drawing.Size(946, 213)
        Me.Tcl_Dados_Tpg_Coordenadas.TabIndex = 3
        Me.Tcl_Dados_Tpg_Coordenadas.Text = "Coordenadas"
        '
        'Lbl_Posicao
        '
        Me.Lbl_Posicao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Posicao.AutoSize = True
        Me.Lbl_Posicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao.Location = New System.Drawing.Point(232, 97)
        Me.Lbl_Posicao.Name = "Lbl_Posicao"
        Me.Lbl_Posicao.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao.TabIndex = 27
        Me.Lbl_Posicao.Text = "Posição:"
        Me.Lbl_Posicao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Posicao
        '
        Me.Txt_Posicao.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Posicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Posicao.Location = New System.Drawing.Point(289, 93)
        Me.Txt_Posicao.MaxLength = 20
        Me.Txt_Posicao.Name = "Txt_Posicao"
        Me.Txt_Posicao.Size = New System.Drawing.Size(77, 23)
        Me.Txt_Posicao.TabIndex = 28
        Me.Txt_Posicao.Text = "0"
        Me.Txt_Posicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Ponto_Notavel
        '
        Me.Txt_Sg_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ponto_Notavel.Location = New System.Drawing.Point(372, 93)
        Me.Txt_Sg_Ponto_Notavel.MaxLength = 20
        Me.Txt_Sg_Ponto_Notavel.Name = "Txt_Sg_Ponto_Notavel"
        Me.Txt_Sg_Ponto_Notavel.ReadOnly = True
        Me.Txt_Sg_Ponto_Notavel.Size = New System.Drawing.Size(566, 23)
        Me.Txt_Sg_Ponto_Notavel.TabIndex = 29
        Me.Txt_Sg_Ponto_Notavel.TabStop = False
        Me.Txt_Sg_Ponto_Notavel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ponto_Notavel
        '
        Me.Lbl_Ponto_Notavel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Ponto_Notavel.AutoSize = True
        Me.Lbl_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ponto_Notavel.Location = New System.Drawing.Point(20, 97)
        Me.Lbl_Ponto_Notavel.Name = "Lbl_Ponto_Notavel"
        Me.Lbl_Ponto_Notavel.Size = New System.Drawing.Size(86, 15)
        Me.Lbl_Ponto_Notavel.TabIndex = 25
        Me.Lbl_Ponto_Notavel.Text = "Ponto Notável:"
        Me.Lbl_Ponto_Notavel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Ponto_Notavel
        '
        Me.Txt_Ds_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Ds_Ponto_Notavel.Location = New System.Drawing.Point(6, 122)
        Me.Txt_Ds_Ponto_Notavel.MaxLength = 255
        Me.Txt_Ds_Ponto_Notavel.Multiline = True
        Me.Txt_Ds_Ponto_Notavel.Name = "Txt_Ds_Ponto_Notavel"
        Me.Txt_Ds_Ponto_Notavel.ReadOnly = True
        Me.Txt_Ds_Ponto_Notavel.Size = New System.Drawing.Size(932, 55)
        Me.Txt_Ds_Ponto_Notavel.TabIndex = 30
        Me.Txt_Ds_Ponto_Notavel.TabStop = False
        '
        'Txt_Id_Ponto_Notavel
        '
        Me.Txt_Id_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ponto_Notavel.Location = New System.Drawing.Point(112, 93)
        Me.Txt_Id_Ponto_Notavel.MaxLength = 20
        Me.Txt_Id_Ponto_Notavel.Name = "Txt_Id_Ponto_Notavel"
        Me.Txt_Id_Ponto_Notavel.ReadOnly = True
        Me.Txt_Id_Ponto_Notavel.Size = New System.Drawing.Size(111, 23)
        Me.Txt_Id_Ponto_Notavel.TabIndex = 26
        Me.Txt_Id_Ponto_Notavel.TabStop = False
        Me.Txt_Id_Ponto_Notavel.Text = "0"
        Me.Txt_Id_Ponto_Notavel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_T_Fixar
        '
        Me.Txt_T_Fixar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Fixar.Location = New System.Drawing.Point(544, 64)
        Me.Txt_T_Fixar.MaxLength = 20
        Me.Txt_T_Fixar.Name = "Txt_T_Fixar"
        Me.Txt_T_Fixar.Size = New System.Drawing.Size(111, 23)
        Me.Txt_T_Fixar.TabIndex = 23
        Me.Txt_T_Fixar.Text = "3"
        Me.Txt_T_Fixar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_D_Fixar
        '
        Me.Txt_D_Fixar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_D_Fixar.Location = New System.Drawing.Point(544, 35)
        Me.Txt_D_Fixar.MaxLength = 20
        Me.Txt_D_Fixar.Name = "Txt_D_Fixar"
        Me.Txt_D_Fixar.Size = New System.Drawing.Size(111, 23)
        Me.Txt_D_Fixar.TabIndex = 13
        Me.Txt_D_Fixar.Text = "3"
        Me.Txt_D_Fixar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_T_Angulo
        '
        Me.Txt_T_Angulo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Angulo.Location = New System.Drawing.Point(404, 64)
        Me.Txt_T_Angulo.MaxLength = 20
        Me.Txt_T_Angulo.Name = "Txt_T_Angulo"
        Me.Txt_T_Angulo.Size = New System.Drawing.Size(111, 23)
        Me.Txt_T_Angulo.TabIndex = 21
        Me.Txt_T_Angulo.Text = "0,00"
        Me.Txt_T_Angulo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_D_Angulo
        '
        Me.Txt_D_Angulo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_D_Angulo.Location = New System.Drawing.Point(404, 35)
        Me.Txt_D_Angulo.MaxLength = 20
        Me.Txt_D_Angulo.Name = "Txt_D_Angulo"
        Me.Txt_D_Angulo.Size = New System.Drawing.Size(111, 23)
        Me.Txt_D_Angulo.TabIndex = 11
        Me.Txt_D_Angulo.Text = "0,00"
        Me.Txt_D_Angulo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_T_Noy
        '
        Me.Txt_T_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Noy.Location = New System.Drawing.Point(255, 64)
        Me.Txt_T_Noy.MaxLength = 20
        Me.Txt_T_Noy.Name = "Txt_T_Noy"
        Me.Txt_T_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_T_Noy.TabIndex = 19
        Me.Txt_T_Noy.Text = "0,000"
        Me.Txt_T_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_T_Noy
        '
        Me.Lbl_T_Noy.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_T_Noy.AutoSize = True
        Me.Lbl_T_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_T_Noy.Location = New System.Drawing.Point(232, 68)
        Me.Lbl_T_Noy.Name = "Lbl_T_Noy"
        Me.Lbl_T_Noy.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_T_Noy.TabIndex = 18
        Me.Lbl_T_Noy.Text = "Y:"
        Me.Lbl_T_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_T_Nox
        '
        Me.Txt_T_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Nox.Location = New System.Drawing.Point(112, 64)
        Me.Txt_T_Nox.MaxLength = 20
        Me.Txt_T_Nox.Name = "Txt_T_Nox"
        Me.Txt_T_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_T_Nox.TabIndex = 17
        Me.Txt_T_Nox.Text = "0,000"
        Me.Txt_T_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_T_Nox
        '
        Me.Lbl_T_Nox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_T_Nox.AutoSize = True
        Me.Lbl_T_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_T_Nox.Location = New System.Drawing.Point(89, 68)
        Me.Lbl_T_Nox.Name = "Lbl_T_Nox"
        Me.Lbl_T_Nox.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_T_Nox.TabIndex = 16
        Me.Lbl_T_Nox.Text = "X:"
        Me.Lbl_T_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_D_Noy
        '
        Me.Txt_D_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_D_Noy.Location = New System.Drawing.Point(255, 35)
        Me.Txt_D_Noy.MaxLength = 20
        Me.Txt_D_Noy.Name = "Txt_D_Noy"
        Me.Txt_D_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_D_Noy.TabIndex = 9
        Me.Txt_D_Noy.Text = "0,000"
        Me.Txt_D_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_D_Noy
        '
        Me.Lbl_D_Noy.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_D_Noy.AutoSize = True
        Me.Lbl_D_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_D_Noy.Location = New System.Drawing.Point(232, 39)
        Me.Lbl_D_Noy.Name = "Lbl_D_Noy"
        Me.Lbl_D_Noy.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_D_Noy.TabIndex = 8
        Me.Lbl_D_Noy.Text = "Y:"
        Me.Lbl_D_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_D_Nox
        '
        Me.Txt_D_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_D_Nox.Location = New System.Drawing.Point(112, 35)
        Me.Txt_D_Nox.MaxLength = 20
        Me.Txt_D_Nox.Name = "Txt_D_Nox"
        Me.Txt_D_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_D_Nox.TabIndex = 7
        Me.Txt_D_Nox.Text = "0,000"
        Me.Txt_D_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_D_Nox
        '
        Me.Lbl_D_Nox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_D_Nox.AutoSize = True
        Me.Lbl_D_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_D_Nox.Location = New System.Drawing.Point(89, 39)
        Me.Lbl_D_Nox.Name = "Lbl_D_Nox"
        Me.Lbl_D_Nox.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_D_Nox.TabIndex = 6
        Me.Lbl_D_Nox.Text = "X:"
        Me.Lbl_D_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_F_Noy
        '
        Me.Txt_F_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Noy.Location = New System.Drawing.Point(255, 6)
        Me.Txt_F_Noy.MaxLength = 20
        Me.Txt_F_Noy.Name = "Txt_F_Noy"
        Me.Txt_F_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_F_Noy.TabIndex = 4
        Me.Txt_F_Noy.Text = "0,000"
        Me.Txt_F_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_F_Noy
        '
        Me.Lbl_F_Noy.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_F_Noy.AutoSize = True
        Me.Lbl_F_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_F_Noy.Location = New System.Drawing.Point(232, 10)
        Me.Lbl_F_Noy.Name = "Lbl_F_Noy"
        Me.Lbl_F_Noy.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_F_Noy.TabIndex = 3
        Me.Lbl_F_Noy.Text = "Y:"
        Me.Lbl_F_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_F_Nox
        '
        Me.Txt_F_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Nox.Location = New System.Drawing.Point(112, 6)
        Me.Txt_F_Nox.MaxLength = 20
        Me.Txt_F_Nox.Name = "Txt_F_Nox"
        Me.Txt_F_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_F_Nox.TabIndex = 2
        Me.Txt_F_Nox.Text = "0,000"
        Me.Txt_F_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_F_Nox
        '
        Me.Lbl_F_Nox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_F_Nox.AutoSize = True
        Me.Lbl_F_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_F_Nox.Location = New System.Drawing.Point(89, 10)
        Me.Lbl_F_Nox.Name = "Lbl_F_Nox"
        Me.Lbl_F_Nox.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_F_Nox.TabIndex = 1
        Me.Lbl_F_Nox.Text = "X:"
        Me.Lbl_F_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Texto
        '
        Me.Txt_Texto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Texto.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Texto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Texto.Location = New System.Drawing.Point(693, 35)
        Me.Txt_Texto.MaxLength = 255
        Me.Txt_Texto.Name = "Txt_Texto"
        Me.Txt_Texto.ReadOnly = True
        Me.Txt_Texto.Size = New System.Drawing.Size(245, 23)
        Me.Txt_Texto.TabIndex = 14
        Me.Txt_Texto.TabStop = False
        '
        'Txt_Arquivo_Simbologia
        '
        Me.Txt_Arquivo_Simbologia.Location = New System.Drawing.Point(693, 64)
        Me.Txt_Arquivo_Simbologia.Name = "Txt_Arquivo_Simbologia"
        Me.Txt_Arquivo_Simbologia.ReadOnly = True
        Me.Txt_Arquivo_Simbologia.Size = New System.Drawing.Size(245, 23)
        Me.Txt_Arquivo_Simbologia.TabIndex = 24
        Me.Txt_Arquivo_Simbologia.TabStop = False
        '
        'Tsp_Barra_Opcoes_Tsb_Atualizar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Image = My.Resources.Resources.Refresh32x32
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Name = "Tsp_Barra_Opcoes_Tsb_Atualizar"
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Text = "&Atualizar"
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ToolTipText = "Atualizar (Alt + A ou F5)"
        '
        'Tsp_Barra_Opcoes_Tss_Separator5
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator5.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tss_Separator5.Name = "Tsp_Barra_Opcoes_Tss_Separator5"
        Me.Tsp_Barra_Opcoes_Tss_Separator5.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tss_Separator6
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tss_Separator6.Name = "Tsp_Barra_Opcoes_Tss_Separator6"
        Me.Tsp_Barra_Opcoes_Tss_Separator6.Size = New System.Drawing.Size(6, 54)
        '
        'Frm_Cadastro_Un_Compensador_Reativo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 437)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Cadastro_Un_Compensador_Reativo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Unidade de Compensador Reativo"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.PerformLayout()
        Me.Tcl_Dados_Tpg_Outros.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Outros.PerformLayout()
        Me.Tcl_Dados_Tpg_Localizacao.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Localizacao.PerformLayout()
        Me.Tcl_Dados_Tpg_Coordenadas.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Coordenadas.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
