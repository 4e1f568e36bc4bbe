Partial Class Frm_Cadastro_Ponto_Notavel
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
        'Lbl_Dt_Movimentacao
        '
        Me.Lbl_Dt_Movimentacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Movimentacao.AutoSize = True
        Me.Lbl_Dt_Movimentacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Movimentacao.Location = New System.Drawing.Point(817, 185)
        Me.Lbl_Dt_Movimentacao.Name = "Lbl_Dt_Movimentacao"
        Me.Lbl_Dt_Movimentacao.Size = New System.Drawing.Size(90, 15)
        Me.Lbl_Dt_Movimentacao.TabIndex = 72
        Me.Lbl_Dt_Movimentacao.Text = "Movimentação:"
        Me.Lbl_Dt_Movimentacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Fabricacao
        '
        Me.Lbl_Dt_Fabricacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Fabricacao.AutoSize = True
        Me.Lbl_Dt_Fabricacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Fabricacao.Location = New System.Drawing.Point(472, 214)
        Me.Lbl_Dt_Fabricacao.Name = "Lbl_Dt_Fabricacao"
        Me.Lbl_Dt_Fabricacao.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_Dt_Fabricacao.TabIndex = 66
        Me.Lbl_Dt_Fabricacao.Text = "Fabricação:"
        Me.Lbl_Dt_Fabricacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Compra
        '
        Me.Lbl_Dt_Compra.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Compra.AutoSize = True
        Me.Lbl_Dt_Compra.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Compra.Location = New System.Drawing.Point(472, 185)
        Me.Lbl_Dt_Compra.Name = "Lbl_Dt_Compra"
        Me.Lbl_Dt_Compra.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Dt_Compra.TabIndex = 64
        Me.Lbl_Dt_Compra.Text = "Compra:"
        Me.Lbl_Dt_Compra.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Movimentacao
        '
        Me.Dtp_Dt_Movimentacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Movimentacao.Enabled = False
        Me.Dtp_Dt_Movimentacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Movimentacao.Location = New System.Drawing.Point(913, 181)
        Me.Dtp_Dt_Movimentacao.Name = "Dtp_Dt_Movimentacao"
        Me.Dtp_Dt_Movimentacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Movimentacao.TabIndex = 73
        Me.Dtp_Dt_Movimentacao.TabStop = False
        '
        'Dtp_Dt_Fabricacao
        '
        Me.Dtp_Dt_Fabricacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Fabricacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Fabricacao.Location = New System.Drawing.Point(545, 210)
        Me.Dtp_Dt_Fabricacao.Name = "Dtp_Dt_Fabricacao"
        Me.Dtp_Dt_Fabricacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Fabricacao.TabIndex = 67
        '
        'Lbl_Dt_Instalacao
        '
        Me.Lbl_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao.AutoSize = True
        Me.Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao.Location = New System.Drawing.Point(647, 185)
        Me.Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
        Me.Lbl_Dt_Instalacao.Size = New System.Drawing.Size(63, 15)
        Me.Lbl_Dt_Instalacao.TabIndex = 68
        Me.Lbl_Dt_Instalacao.Text = "Instalação:"
        Me.Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Compra
        '
        Me.Dtp_Dt_Compra.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Compra.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Compra.Location = New System.Drawing.Point(545, 181)
        Me.Dtp_Dt_Compra.Name = "Dtp_Dt_Compra"
        Me.Dtp_Dt_Compra.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Compra.TabIndex = 65
        '
        'Dtp_Dt_Instalacao
        '
        Me.Dtp_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Instalacao.Enabled = False
        Me.Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Instalacao.Location = New System.Drawing.Point(716, 181)
        Me.Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
        Me.Dtp_Dt_Instalacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Instalacao.TabIndex = 69
        '
        'Lbl_Nr_Serie
        '
        Me.Lbl_Nr_Serie.AutoSize = True
        Me.Lbl_Nr_Serie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Nr_Serie.Location = New System.Drawing.Point(7, 214)
        Me.Lbl_Nr_Serie.Name = "Lbl_Nr_Serie"
        Me.Lbl_Nr_Serie.Size = New System.Drawing.Size(68, 15)
        Me.Lbl_Nr_Serie.TabIndex = 62
        Me.Lbl_Nr_Serie.Text = "Núm. Serie:"
        Me.Lbl_Nr_Serie.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Nr_Serie
        '
        Me.Txt_Nr_Serie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nr_Serie.Location = New System.Drawing.Point(104, 210)
        Me.Txt_Nr_Serie.MaxLength = 255
        Me.Txt_Nr_Serie.Name = "Txt_Nr_Serie"
        Me.Txt_Nr_Serie.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Nr_Serie.TabIndex = 63
        Me.Txt_Nr_Serie.Text = "0"
        Me.Txt_Nr_Serie.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Qt_Uso_Mutuo
        '
        Me.Txt_Qt_Uso_Mutuo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qt_Uso_Mutuo.Location = New System.Drawing.Point(104, 181)
        Me.Txt_Qt_Uso_Mutuo.MaxLength = 11
        Me.Txt_Qt_Uso_Mutuo.Name = "Txt_Qt_Uso_Mutuo"
        Me.Txt_Qt_Uso_Mutuo.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Qt_Uso_Mutuo.TabIndex = 61
        Me.Txt_Qt_Uso_Mutuo.Text = "0"
        Me.Txt_Qt_Uso_Mutuo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Qt_Uso_Mutuo
        '
        Me.Lbl_Qt_Uso_Mutuo.AutoSize = True
        Me.Lbl_Qt_Uso_Mutuo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Uso_Mutuo.Location = New System.Drawing.Point(7, 185)
        Me.Lbl_Qt_Uso_Mutuo.Name = "Lbl_Qt_Uso_Mutuo"
        Me.Lbl_Qt_Uso_Mutuo.Size = New System.Drawing.Size(89, 15)
        Me.Lbl_Qt_Uso_Mutuo.TabIndex = 60
        Me.Lbl_Qt_Uso_Mutuo.Text = "Qtd. Máx.Usuo:"
        Me.Lbl_Qt_Uso_Mutuo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Situacao_Ponto_Notavel
        '
        Me.Txt_Sg_Situacao_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Ponto_Notavel.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Sg_Situacao_Ponto_Notavel.MaxLength = 2
        Me.Txt_Sg_Situacao_Ponto_Notavel.Name = "Txt_Sg_Situacao_Ponto_Notavel"
        Me.Txt_Sg_Situacao_Ponto_Notavel.ReadOnly = True
        Me.Txt_Sg_Situacao_Ponto_Notavel.Size = New System.Drawing.Size(40, 23)
        Me.Txt_Sg_Situacao_Ponto_Notavel.TabIndex = 38
        Me.Txt_Sg_Situacao_Ponto_Notavel.TabStop = False
        Me.Txt_Sg_Situacao_Ponto_Notavel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Situacao_Ponto_Notavel
        '
        Me.Txt_Ds_Situacao_Ponto_Notavel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Ponto_Notavel.Location = New System.Drawing.Point(419, 94)
        Me.Txt_Ds_Situacao_Ponto_Notavel.MaxLength = 255
        Me.Txt_Ds_Situacao_Ponto_Notavel.Name = "Txt_Ds_Situacao_Ponto_Notavel"
        Me.Txt_Ds_Situacao_Ponto_Notavel.ReadOnly = True
        Me.Txt_Ds_Situacao_Ponto_Notavel.Size = New System.Drawing.Size(589, 23)
        Me.Txt_Ds_Situacao_Ponto_Notavel.TabIndex = 39
        Me.Txt_Ds_Situacao_Ponto_Notavel.TabStop = False
        '
        'Txt_Id_Situacao_Ponto_Notavel
        '
        Me.Txt_Id_Situacao_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Ponto_Notavel.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Situacao_Ponto_Notavel.MaxLength = 20
        Me.Txt_Id_Situacao_Ponto_Notavel.Name = "Txt_Id_Situacao_Ponto_Notavel"
        Me.Txt_Id_Situacao_Ponto_Notavel.ReadOnly = True
        Me.Txt_Id_Situacao_Ponto_Notavel.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Ponto_Notavel.TabIndex = 31
        Me.Txt_Id_Situacao_Ponto_Notavel.Text = "0"
        Me.Txt_Id_Situacao_Ponto_Notavel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Situacao_Ponto_Notavel
        '
        Me.Lbl_Situacao_Ponto_Notavel.AutoSize = True
        Me.Lbl_Situacao_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Ponto_Notavel.Location = New System.Drawing.Point(7, 97)
        Me.Lbl_Situacao_Ponto_Notavel.Name = "Lbl_Situacao_Ponto_Notavel"
        Me.Lbl_Situacao_Ponto_Notavel.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Ponto_Notavel.TabIndex = 30
        Me.Lbl_Situacao_Ponto_Notavel.Text = "Situação:"
        Me.Lbl_Situacao_Ponto_Notavel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Caracteristica
        '
        Me.Txt_Sg_Caracteristica.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Caracteristica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Caracteristica.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Sg_Caracteristica.MaxLength = 50
        Me.Txt_Sg_Caracteristica.Name = "Txt_Sg_Caracteristica"
        Me.Txt_Sg_Caracteristica.ReadOnly = True
        Me.Txt_Sg_Caracteristica.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Caracteristica.TabIndex = 48
        Me.Txt_Sg_Caracteristica.TabStop = False
        Me.Txt_Sg_Caracteristica.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sg_Regiao
        '
        Me.Txt_Sg_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Regiao.MaxLength = 2
        Me.Txt_Sg_Regiao.Name = "Txt_Sg_Regiao"
        Me.Txt_Sg_Regiao.ReadOnly = True
        Me.Txt_Sg_Regiao.Size = New System.Drawing.Size(40, 23)
        Me.Txt_Sg_Regiao.TabIndex = 28
        Me.Txt_Sg_Regiao.TabStop = False
        Me.Txt_Sg_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Caracteristica
        '
        Me.Txt_Ds_Caracteristica.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Caracteristica.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Caracteristica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Caracteristica.Location = New System.Drawing.Point(480, 123)
        Me.Txt_Ds_Caracteristica.MaxLength = 255
        Me.Txt_Ds_Caracteristica.Name = "Txt_Ds_Caracteristica"
        Me.Txt_Ds_Caracteristica.ReadOnly = True
        Me.Txt_Ds_Caracteristica.Size = New System.Drawing.Size(528, 23)
        Me.Txt_Ds_Caracteristica.TabIndex = 49
        Me.Txt_Ds_Caracteristica.TabStop = False
        '
        'Txt_Ds_Regiao
        '
        Me.Txt_Ds_Regiao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao.Location = New System.Drawing.Point(419, 65)
        Me.Txt_Ds_Regiao.MaxLength = 255
        Me.Txt_Ds_Regiao.Name = "Txt_Ds_Regiao"
        Me.Txt_Ds_Regiao.ReadOnly = True
        Me.Txt_Ds_Regiao.Size = New System.Drawing.Size(589, 23)
        Me.Txt_Ds_Regiao.TabIndex = 29
        Me.Txt_Ds_Regiao.TabStop = False
        '
        'Txt_Id_Caracteristica
        '
        Me.Txt_Id_Caracteristica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Caracteristica.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Caracteristica.MaxLength = 20
        Me.Txt_Id_Caracteristica.Name = "Txt_Id_Caracteristica"
        Me.Txt_Id_Caracteristica.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Caracteristica.TabIndex = 41
        Me.Txt_Id_Caracteristica.Text = "0"
        Me.Txt_Id_Caracteristica.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Regiao
        '
        Me.Txt_Id_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Regiao.MaxLength = 20
        Me.Txt_Id_Regiao.Name = "Txt_Id_Regiao"
        Me.Txt_Id_Regiao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao.TabIndex = 21
        Me.Txt_Id_Regiao.Text = "0"
        Me.Txt_Id_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Caracteristica
        '
        Me.Lbl_Caracteristica.AutoSize = True
        Me.Lbl_Caracteristica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Caracteristica.Location = New System.Drawing.Point(7, 126)
        Me.Lbl_Caracteristica.Name = "Lbl_Caracteristica"
        Me.Lbl_Caracteristica.Size = New System.Drawing.Size(81, 15)
        Me.Lbl_Caracteristica.TabIndex = 40
        Me.Lbl_Caracteristica.Text = "Característica:"
        Me.Lbl_Caracteristica.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Regiao
        '
        Me.Lbl_Regiao.AutoSize = True
        Me.Lbl_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Regiao.Name = "Lbl_Regiao"
        Me.Lbl_Regiao.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao.TabIndex = 20
        Me.Lbl_Regiao.Text = "Região:"
        Me.Lbl_Regiao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Proprietario
        '
        Me.Txt_Sg_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Proprietario.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Proprietario.MaxLength = 2
        Me.Txt_Sg_Proprietario.Name = "Txt_Sg_Proprietario"
        Me.Txt_Sg_Proprietario.ReadOnly = True
        Me.Txt_Sg_Proprietario.Size = New System.Drawing.Size(40, 23)
        Me.Txt_Sg_Proprietario.TabIndex = 18
        Me.Txt_Sg_Proprietario.TabStop = False
        Me.Txt_Sg_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Proprietario
        '
        Me.Txt_Ds_Proprietario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario.Location = New System.Drawing.Point(419, 36)
        Me.Txt_Ds_Proprietario.MaxLength = 255
        Me.Txt_Ds_Proprietario.Name = "Txt_Ds_Proprietario"
        Me.Txt_Ds_Proprietario.ReadOnly = True
        Me.Txt_Ds_Proprietario.Size = New System.Drawing.Size(589, 23)
        Me.Txt_Ds_Proprietario.TabIndex = 19
        Me.Txt_Ds_Proprietario.TabStop = False
        '
        'Txt_Id_Proprietario
        '
        Me.Txt_Id_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Proprietario.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Proprietario.MaxLength = 20
        Me.Txt_Id_Proprietario.Name = "Txt_Id_Proprietario"
        Me.Txt_Id_Proprietario.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Proprietario.TabIndex = 11
        Me.Txt_Id_Proprietario.Text = "0"
        Me.Txt_Id_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Proprietario
        '
        Me.Lbl_Proprietario.AutoSize = True
        Me.Lbl_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Proprietario.Location = New System.Drawing.Point(7, 39)
        Me.Lbl_Proprietario.Name = "Lbl_Proprietario"
        Me.Lbl_Proprietario.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Proprietario.TabIndex = 10
        Me.Lbl_Proprietario.Text = "Proprietário:"
        Me.Lbl_Proprietario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Tipo_Ponto_Notavel
        '
        Me.Txt_Sg_Tipo_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Ponto_Notavel.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Tipo_Ponto_Notavel.MaxLength = 3
        Me.Txt_Sg_Tipo_Ponto_Notavel.Name = "Txt_Sg_Tipo_Ponto_Notavel"
        Me.Txt_Sg_Tipo_Ponto_Notavel.ReadOnly = True
        Me.Txt_Sg_Tipo_Ponto_Notavel.Size = New System.Drawing.Size(40, 23)
        Me.Txt_Sg_Tipo_Ponto_Notavel.TabIndex = 8
        Me.Txt_Sg_Tipo_Ponto_Notavel.TabStop = False
        Me.Txt_Sg_Tipo_Ponto_Notavel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Ponto_Notavel
        '
        Me.Lbl_Tipo_Ponto_Notavel.AutoSize = True
        Me.Lbl_Tipo_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ponto_Notavel.Location = New System.Drawing.Point(7, 10)
        Me.Lbl_Tipo_Ponto_Notavel.Name = "Lbl_Tipo_Ponto_Notavel"
        Me.Lbl_Tipo_Ponto_Notavel.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Ponto_Notavel.TabIndex = 0
        Me.Lbl_Tipo_Ponto_Notavel.Text = "Tipo:"
        Me.Lbl_Tipo_Ponto_Notavel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Ponto_Notavel
        '
        Me.Txt_Ds_Tipo_Ponto_Notavel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Ponto_Notavel.Location = New System.Drawing.Point(419, 7)
        Me.Txt_Ds_Tipo_Ponto_Notavel.MaxLength = 255
        Me.Txt_Ds_Tipo_Ponto_Notavel.Name = "Txt_Ds_Tipo_Ponto_Notavel"
        Me.Txt_Ds_Tipo_Ponto_Notavel.ReadOnly = True
        Me.Txt_Ds_Tipo_Ponto_Notavel.Size = New System.Drawing.Size(589, 23)
        Me.Txt_Ds_Tipo_Ponto_Notavel.TabIndex = 9
        Me.Txt_Ds_Tipo_Ponto_Notavel.TabStop = False
        '
        'Txt_Id_Tipo_Ponto_Notavel
        '
        Me.Txt_Id_Tipo_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Ponto_Notavel.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Tipo_Ponto_Notavel.MaxLength = 20
        Me.Txt_Id_Tipo_Ponto_Notavel.Name = "Txt_Id_Tipo_Ponto_Notavel"
        Me.Txt_Id_Tipo_Ponto_Notavel.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Ponto_Notavel.TabIndex = 1
        Me.Txt_Id_Tipo_Ponto_Notavel.Text = "0"
        Me.Txt_Id_Tipo_Ponto_Notavel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Tpg_Caracteristica
        '
        Me.Tcl_Dados_Tpg_Caracteristica.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Lbl_Material_Almox)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Txt_Ds_Material_Almox)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Txt_Id_Material_Almox)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Txt_Vl_Estrutura_Esforco)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Lbl_Estrutura_Esforco)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Txt_Ds_Estrutura_Esforco)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Txt_Id_Estrutura_Esforco)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Txt_Vl_Estrutura_Altura)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Lbl_Estrutura_Altura)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Txt_Ds_Estrutura_Altura)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Txt_Id_Estrutura_Altura)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Txt_Sg_Estrutura_Material)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Lbl_Estrutura_Material)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Txt_Ds_Estrutura_Material)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Txt_Id_Estrutura_Material)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Txt_Sg_Estrutura_Tipo)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Lbl_Estrutura_Tipo)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Txt_Ds_Estrutura_Tipo)
        Me.Tcl_Dados_Tpg_Caracteristica.Controls.Add(Me.Txt_Id_Estrutura_Tipo)
        Me.Tcl_Dados_Tpg_Caracteristica.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Caracteristica.Name = "Tcl_Dados_Tpg_Caracteristica"
        Me.Tcl_Dados_Tpg_Caracteristica.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Caracteristica.Size = New System.Drawing.Size(957, 237)
        Me.Tcl_Dados_Tpg_Caracteristica.TabIndex = 1
        Me.Tcl_Dados_Tpg_Caracteristica.Text = "Caracteristicas"
        '
        'Lbl_Material_Almox
        '
        Me.Lbl_Material_Almox.AutoSize = True
        Me.Lbl_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox.Location = New System.Drawing.Point(7, 127)
        Me.Lbl_Material_Almox.Name = "Lbl_Material_Almox"
        Me.Lbl_Material_Almox.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Material_Almox.TabIndex = 58
        Me.Lbl_Material_Almox.Text = "Cód. Almox:"
        Me.Lbl_Material_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox
        '
        Me.Txt_Ds_Material_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox.Location = New System.Drawing.Point(233, 123)
        Me.Txt_Ds_Material_Almox.MaxLength = 255
        Me.Txt_Ds_Material_Almox.Name = "Txt_Ds_Material_Almox"
        Me.Txt_Ds_Material_Almox.ReadOnly = True
        Me.Txt_Ds_Material_Almox.Size = New System.Drawing.Size(710, 23)
        Me.Txt_Ds_Material_Almox.TabIndex = 60
        Me.Txt_Ds_Material_Almox.TabStop = False
        '
        'Txt_Id_Material_Almox
        '
        Me.Txt_Id_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Material_Almox.MaxLength = 20
        Me.Txt_Id_Material_Almox.Name = "Txt_Id_Material_Almox"
        Me.Txt_Id_Material_Almox.ReadOnly = True
        Me.Txt_Id_Material_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox.TabIndex = 59
        Me.Txt_Id_Material_Almox.TabStop = False
        Me.Txt_Id_Material_Almox.Text = "0"
        Me.Txt_Id_Material_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Estrutura_Esforco
        '
        Me.Txt_Vl_Estrutura_Esforco.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Estrutura_Esforco.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Estrutura_Esforco.Location = New System.Drawing.Point(233, 94)
        Me.Txt_Vl_Estrutura_Esforco.MaxLength = 11
        Me.Txt_Vl_Estrutura_Esforco.Name = "Txt_Vl_Estrutura_Esforco"
        Me.Txt_Vl_Estrutura_Esforco.ReadOnly = True
        Me.Txt_Vl_Estrutura_Esforco.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Estrutura_Esforco.TabIndex = 14
        Me.Txt_Vl_Estrutura_Esforco.TabStop = False
        Me.Txt_Vl_Estrutura_Esforco.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Estrutura_Esforco
        '
        Me.Lbl_Estrutura_Esforco.AutoSize = True
        Me.Lbl_Estrutura_Esforco.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Estrutura_Esforco.Location = New System.Drawing.Point(7, 98)
        Me.Lbl_Estrutura_Esforco.Name = "Lbl_Estrutura_Esforco"
        Me.Lbl_Estrutura_Esforco.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Estrutura_Esforco.TabIndex = 12
        Me.Lbl_Estrutura_Esforco.Text = "Esforço:"
        Me.Lbl_Estrutura_Esforco.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Estrutura_Esforco
        '
        Me.Txt_Ds_Estrutura_Esforco.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Estrutura_Esforco.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Estrutura_Esforco.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Estrutura_Esforco.Location = New System.Drawing.Point(333, 94)
        Me.Txt_Ds_Estrutura_Esforco.MaxLength = 255
        Me.Txt_Ds_Estrutura_Esforco.Name = "Txt_Ds_Estrutura_Esforco"
        Me.Txt_Ds_Estrutura_Esforco.ReadOnly = True
        Me.Txt_Ds_Estrutura_Esforco.Size = New System.Drawing.Size(610, 23)
        Me.Txt_Ds_Estrutura_Esforco.TabIndex = 15
        Me.Txt_Ds_Estrutura_Esforco.TabStop = False
        '
        'Txt_Id_Estrutura_Esforco
        '
        Me.Txt_Id_Estrutura_Esforco.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Estrutura_Esforco.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Estrutura_Esforco.MaxLength = 20
        Me.Txt_Id_Estrutura_Esforco.Name = "Txt_Id_Estrutura_Esforco"
        Me.Txt_Id_Estrutura_Esforco.ReadOnly = True
        Me.Txt_Id_Estrutura_Esforco.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Estrutura_Esforco.TabIndex = 13
        Me.Txt_Id_Estrutura_Esforco.TabStop = False
        Me.Txt_Id_Estrutura_Esforco.Text = "0"
        Me.Txt_Id_Estrutura_Esforco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Estrutura_Altura
        '
        Me.Txt_Vl_Estrutura_Altura.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Estrutura_Altura.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Estrutura_Altura.Location = New System.Drawing.Point(233, 65)
        Me.Txt_Vl_Estrutura_Altura.MaxLength = 18
        Me.Txt_Vl_Estrutura_Altura.Name = "Txt_Vl_Estrutura_Altura"
        Me.Txt_Vl_Estrutura_Altura.ReadOnly = True
        Me.Txt_Vl_Estrutura_Altura.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Estrutura_Altura.TabIndex = 10
        Me.Txt_Vl_Estrutura_Altura.TabStop = False
        Me.Txt_Vl_Estrutura_Altura.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Estrutura_Altura
        '
        Me.Lbl_Estrutura_Altura.AutoSize = True
        Me.Lbl_Estrutura_Altura.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Estrutura_Altura.Location = New System.Drawing.Point(7, 69)
        Me.Lbl_Estrutura_Altura.Name = "Lbl_Estrutura_Altura"
        Me.Lbl_Estrutura_Altura.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Estrutura_Altura.TabIndex = 8
        Me.Lbl_Estrutura_Altura.Text = "Altura:"
        Me.Lbl_Estrutura_Altura.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Estrutura_Altura
        '
        Me.Txt_Ds_Estrutura_Altura.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Estrutura_Altura.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Estrutura_Altura.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Estrutura_Altura.Location = New System.Drawing.Point(333, 65)
        Me.Txt_Ds_Estrutura_Altura.MaxLength = 255
        Me.Txt_Ds_Estrutura_Altura.Name = "Txt_Ds_Estrutura_Altura"
        Me.Txt_Ds_Estrutura_Altura.ReadOnly = True
        Me.Txt_Ds_Estrutura_Altura.Size = New System.Drawing.Size(610, 23)
        Me.Txt_Ds_Estrutura_Altura.TabIndex = 11
        Me.Txt_Ds_Estrutura_Altura.TabStop = False
        '
        'Txt_Id_Estrutura_Altura
        '
        Me.Txt_Id_Estrutura_Altura.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Estrutura_Altura.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Estrutura_Altura.MaxLength = 20
        Me.Txt_Id_Estrutura_Altura.Name = "Txt_Id_Estrutura_Altura"
        Me.Txt_Id_Estrutura_Altura.ReadOnly = True
        Me.Txt_Id_Estrutura_Altura.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Estrutura_Altura.TabIndex = 9
        Me.Txt_Id_Estrutura_Altura.TabStop = False
        Me.Txt_Id_Estrutura_Altura.Text = "0"
        Me.Txt_Id_Estrutura_Altura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Estrutura_Material
        '
        Me.Txt_Sg_Estrutura_Material.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Estrutura_Material.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Estrutura_Material.Location = New System.Drawing.Point(233, 36)
        Me.Txt_Sg_Estrutura_Material.MaxLength = 2
        Me.Txt_Sg_Estrutura_Material.Name = "Txt_Sg_Estrutura_Material"
        Me.Txt_Sg_Estrutura_Material.ReadOnly = True
        Me.Txt_Sg_Estrutura_Material.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Estrutura_Material.TabIndex = 6
        Me.Txt_Sg_Estrutura_Material.TabStop = False
        Me.Txt_Sg_Estrutura_Material.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Estrutura_Material
        '
        Me.Lbl_Estrutura_Material.AutoSize = True
        Me.Lbl_Estrutura_Material.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Estrutura_Material.Location = New System.Drawing.Point(7, 40)
        Me.Lbl_Estrutura_Material.Name = "Lbl_Estrutura_Material"
        Me.Lbl_Estrutura_Material.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Estrutura_Material.TabIndex = 4
        Me.Lbl_Estrutura_Material.Text = "Material:"
        Me.Lbl_Estrutura_Material.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Estrutura_Material
        '
        Me.Txt_Ds_Estrutura_Material.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Estrutura_Material.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Estrutura_Material.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Estrutura_Material.Location = New System.Drawing.Point(265, 36)
        Me.Txt_Ds_Estrutura_Material.MaxLength = 255
        Me.Txt_Ds_Estrutura_Material.Name = "Txt_Ds_Estrutura_Material"
        Me.Txt_Ds_Estrutura_Material.ReadOnly = True
        Me.Txt_Ds_Estrutura_Material.Size = New System.Drawing.Size(678, 23)
        Me.Txt_Ds_Estrutura_Material.TabIndex = 7
        Me.Txt_Ds_Estrutura_Material.TabStop = False
        '
        'Txt_Id_Estrutura_Material
        '
        Me.Txt_Id_Estrutura_Material.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Estrutura_Material.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Estrutura_Material.MaxLength = 20
        Me.Txt_Id_Estrutura_Material.Name = "Txt_Id_Estrutura_Material"
        Me.Txt_Id_Estrutura_Material.ReadOnly = True
        Me.Txt_Id_Estrutura_Material.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Estrutura_Material.TabIndex = 5
        Me.Txt_Id_Estrutura_Material.TabStop = False
        Me.Txt_Id_Estrutura_Material.Text = "0"
        Me.Txt_Id_Estrutura_Material.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Estrutura_Tipo
        '
        Me.Txt_Sg_Estrutura_Tipo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Estrutura_Tipo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Estrutura_Tipo.Location = New System.Drawing.Point(233, 7)
        Me.Txt_Sg_Estrutura_Tipo.MaxLength = 2
        Me.Txt_Sg_Estrutura_Tipo.Name = "Txt_Sg_Estrutura_Tipo"
        Me.Txt_Sg_Estrutura_Tipo.ReadOnly = True
        Me.Txt_Sg_Estrutura_Tipo.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Estrutura_Tipo.TabIndex = 2
        Me.Txt_Sg_Estrutura_Tipo.TabStop = False
        Me.Txt_Sg_Estrutura_Tipo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Estrutura_Tipo
        '
        Me.Lbl_Estrutura_Tipo.AutoSize = True
        Me.Lbl_Estrutura_Tipo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Estrutura_Tipo.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Estrutura_Tipo.Name = "Lbl_Estrutura_Tipo"
        Me.Lbl_Estrutura_Tipo.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Estrutura_Tipo.TabIndex = 0
        Me.Lbl_Estrutura_Tipo.Text = "Tipo:"
        Me.Lbl_Estrutura_Tipo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Estrutura_Tipo
        '
        Me.Txt_Ds_Estrutura_Tipo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Estrutura_Tipo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Estrutura_Tipo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Estrutura_Tipo.Location = New System.Drawing.Point(265, 7)
        Me.Txt_Ds_Estrutura_Tipo.MaxLength = 255
        Me.Txt_Ds_Estrutura_Tipo.Name = "Txt_Ds_Estrutura_Tipo"
        Me.Txt_Ds_Estrutura_Tipo.ReadOnly = True
        Me.Txt_Ds_Estrutura_Tipo.Size = New System.Drawing.Size(678, 23)
        Me.Txt_Ds_Estrutura_Tipo.TabIndex = 3
        Me.Txt_Ds_Estrutura_Tipo.TabStop = False
        '
        'Txt_Id_Estrutura_Tipo
        '
        Me.Txt_Id_Estrutura_Tipo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Estrutura_Tipo.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Estrutura_Tipo.MaxLength = 20
        Me.Txt_Id_Estrutura_Tipo.Name = "Txt_Id_Estrutura_Tipo"
        Me.Txt_Id_Estrutura_Tipo.ReadOnly = True
        Me.Txt_Id_Estrutura_Tipo.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Estrutura_Tipo.TabIndex = 1
        Me.Txt_Id_Estrutura_Tipo.TabStop = False
        Me.Txt_Id_Estrutura_Tipo.Text = "0"
        Me.Txt_Id_Estrutura_Tipo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Tpg_Localizacao
        '
        Me.Tcl_Dados_Tpg_Localizacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Localizacao.Name = "Tcl_Dados_Tpg_Localizacao"
        Me.Tcl_Dados_Tpg_Localizacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Localizacao.Size = New System.Drawing.Size(957, 237)
        Me.Tcl_Dados_Tpg_Localizacao.TabIndex = 2
        Me.Tcl_Dados_Tpg_Localizacao.Text = "Localização"
        '
        'Txt_Sg_Cep_Uf
        '
        Me.Txt_Sg_Cep_Uf.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Cep_Uf.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Cep_Uf.MaxLength = 2
        Me.Txt_Sg_Cep_Uf.Name = "Txt_Sg_Cep_Uf"
        Me.Txt_Sg_Cep_Uf.ReadOnly = True
        Me.Txt_Sg_Cep_Uf.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Cep_Uf.TabIndex = 28
        Me.Txt_Sg_Cep_Uf.TabStop = False
        Me.Txt_Sg_Cep_Uf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Cep_Cidade
        '
        Me.Txt_Ds_Cep_Cidade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Cep_Cidade.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Cidade.Location = New System.Drawing.Point(382, 94)
        Me.Txt_Ds_Cep_Cidade.MaxLength = 255
        Me.Txt_Ds_Cep_Cidade.Name = "Txt_Ds_Cep_Cidade"
        Me.Txt_Ds_Cep_Cidade.ReadOnly = True
        Me.Txt_Ds_Cep_Cidade.Size = New System.Drawing.Size(561, 23)
        Me.Txt_Ds_Cep_Cidade.TabIndex = 38
        Me.Txt_Ds_Cep_Cidade.TabStop = False
        '
        'Txt_Ds_Distribuidora
        '
        Me.Txt_Ds_Distribuidora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Distribuidora.Location = New System.Drawing.Point(480, 7)
        Me.Txt_Ds_Distribuidora.MaxLength = 255
        Me.Txt_Ds_Distribuidora.Name = "Txt_Ds_Distribuidora"
        Me.Txt_Ds_Distribuidora.ReadOnly = True
        Me.Txt_Ds_Distribuidora.Size = New System.Drawing.Size(463, 23)
        Me.Txt_Ds_Distribuidora.TabIndex = 9
        Me.Txt_Ds_Distribuidora.TabStop = False
        '
        'Txt_Ds_Conjunto_Eletrico
        '
        Me.Txt_Ds_Conjunto_Eletrico.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Conjunto_Eletrico.Location = New System.Drawing.Point(480, 36)
        Me.Txt_Ds_Conjunto_Eletrico.MaxLength = 255
        Me.Txt_Ds_Conjunto_Eletrico.Name = "Txt_Ds_Conjunto_Eletrico"
        Me.Txt_Ds_Conjunto_Eletrico.ReadOnly = True
        Me.Txt_Ds_Conjunto_Eletrico.Size = New System.Drawing.Size(463, 23)
        Me.Txt_Ds_Conjunto_Eletrico.TabIndex = 19
        Me.Txt_Ds_Conjunto_Eletrico.TabStop = False
        '
        'Lbl_Cep_Uf
        '
        Me.Lbl_Cep_Uf.AutoSize = True
        Me.Lbl_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Uf.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Cep_Uf.Name = "Lbl_Cep_Uf"
        Me.Lbl_Cep_Uf.Size = New System.Drawing.Size(50, 15)
        Me.Lbl_Cep_Uf.TabIndex = 20
        Me.Lbl_Cep_Uf.Text = "Un.Fed.:"
        Me.Lbl_Cep_Uf.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Conjunto_Eletrico
        '
        Me.Txt_Sg_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Conjunto_Eletrico.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Sg_Conjunto_Eletrico.Name = "Txt_Sg_Conjunto_Eletrico"
        Me.Txt_Sg_Conjunto_Eletrico.ReadOnly = True
        Me.Txt_Sg_Conjunto_Eletrico.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Conjunto_Eletrico.TabIndex = 18
        Me.Txt_Sg_Conjunto_Eletrico.TabStop = False
        Me.Txt_Sg_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'Txt_Id_Cep_Uf
        '
        Me.Txt_Id_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Uf.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Cep_Uf.MaxLength = 20
        Me.Txt_Id_Cep_Uf.Name = "Txt_Id_Cep_Uf"
        Me.Txt_Id_Cep_Uf.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Uf.TabIndex = 21
        Me.Txt_Id_Cep_Uf.Text = "0"
        Me.Txt_Id_Cep_Uf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Distribuidora
        '
        Me.Lbl_Distribuidora.AutoSize = True
    End Sub
End Class
