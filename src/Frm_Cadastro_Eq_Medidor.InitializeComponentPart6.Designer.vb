Partial Class Frm_Cadastro_Eq_Medidor
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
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
        Me.Tcl_Dados_Tpg_MCPSE.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_MCPSE.Size = New System.Drawing.Size(948, 209)
        Me.Tcl_Dados_Tpg_MCPSE.TabIndex = 5
        Me.Tcl_Dados_Tpg_MCPSE.Text = "Contábil"
        '
        'Dtp_Dt_Desativacao
        '
        Me.Dtp_Dt_Desativacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Desativacao.Location = New System.Drawing.Point(99, 180)
        Me.Dtp_Dt_Desativacao.Name = "Dtp_Dt_Desativacao"
        Me.Dtp_Dt_Desativacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Desativacao.TabIndex = 20
        '
        'Lbl_Dt_Desativacao
        '
        Me.Lbl_Dt_Desativacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Desativacao.AutoSize = True
        Me.Lbl_Dt_Desativacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Desativacao.Location = New System.Drawing.Point(7, 184)
        Me.Lbl_Dt_Desativacao.Name = "Lbl_Dt_Desativacao"
        Me.Lbl_Dt_Desativacao.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Dt_Desativacao.TabIndex = 19
        Me.Lbl_Dt_Desativacao.Text = "Desativação:"
        Me.Lbl_Dt_Desativacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Imobilizacao
        '
        Me.Dtp_Dt_Imobilizacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Imobilizacao.Location = New System.Drawing.Point(99, 151)
        Me.Dtp_Dt_Imobilizacao.Name = "Dtp_Dt_Imobilizacao"
        Me.Dtp_Dt_Imobilizacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Imobilizacao.TabIndex = 18
        '
        'Lbl_Dt_Imobilizacao
        '
        Me.Lbl_Dt_Imobilizacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Imobilizacao.AutoSize = True
        Me.Lbl_Dt_Imobilizacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Imobilizacao.Location = New System.Drawing.Point(7, 155)
        Me.Lbl_Dt_Imobilizacao.Name = "Lbl_Dt_Imobilizacao"
        Me.Lbl_Dt_Imobilizacao.Size = New System.Drawing.Size(77, 15)
        Me.Lbl_Dt_Imobilizacao.TabIndex = 17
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
        Me.Txt_Ds_Sc.TabIndex = 13
        Me.Txt_Ds_Sc.TabStop = False
        '
        'Txt_Sc
        '
        Me.Txt_Sc.Location = New System.Drawing.Point(47, 93)
        Me.Txt_Sc.MaxLength = 2
        Me.Txt_Sc.Name = "Txt_Sc"
        Me.Txt_Sc.ReadOnly = True
        Me.Txt_Sc.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Sc.TabIndex = 12
        Me.Txt_Sc.TabStop = False
        Me.Txt_Sc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Sc
        '
        Me.Lbl_Sc.AutoSize = True
        Me.Lbl_Sc.Location = New System.Drawing.Point(7, 97)
        Me.Lbl_Sc.Name = "Lbl_Sc"
        Me.Lbl_Sc.Size = New System.Drawing.Size(30, 15)
        Me.Lbl_Sc.TabIndex = 11
        Me.Lbl_Sc.Text = "S.C.:"
        '
        'Txt_Ds_Uar
        '
        Me.Txt_Ds_Uar.Location = New System.Drawing.Point(99, 122)
        Me.Txt_Ds_Uar.MaxLength = 255
        Me.Txt_Ds_Uar.Name = "Txt_Ds_Uar"
        Me.Txt_Ds_Uar.ReadOnly = True
        Me.Txt_Ds_Uar.Size = New System.Drawing.Size(335, 23)
        Me.Txt_Ds_Uar.TabIndex = 16
        Me.Txt_Ds_Uar.TabStop = False
        '
        'Txt_Uar
        '
        Me.Txt_Uar.Location = New System.Drawing.Point(47, 122)
        Me.Txt_Uar.MaxLength = 6
        Me.Txt_Uar.Name = "Txt_Uar"
        Me.Txt_Uar.ReadOnly = True
        Me.Txt_Uar.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Uar.TabIndex = 15
        Me.Txt_Uar.TabStop = False
        Me.Txt_Uar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Uar
        '
        Me.Lbl_Uar.AutoSize = True
        Me.Lbl_Uar.Location = New System.Drawing.Point(7, 126)
        Me.Lbl_Uar.Name = "Lbl_Uar"
        Me.Lbl_Uar.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Uar.TabIndex = 14
        Me.Lbl_Uar.Text = "UAR:"
        '
        'Txt_Ds_A6
        '
        Me.Txt_Ds_A6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A6.Location = New System.Drawing.Point(521, 180)
        Me.Txt_Ds_A6.MaxLength = 255
        Me.Txt_Ds_A6.Name = "Txt_Ds_A6"
        Me.Txt_Ds_A6.ReadOnly = True
        Me.Txt_Ds_A6.Size = New System.Drawing.Size(417, 23)
        Me.Txt_Ds_A6.TabIndex = 38
        Me.Txt_Ds_A6.TabStop = False
        '
        'Txt_A6
        '
        Me.Txt_A6.Location = New System.Drawing.Point(480, 180)
        Me.Txt_A6.MaxLength = 2
        Me.Txt_A6.Name = "Txt_A6"
        Me.Txt_A6.ReadOnly = True
        Me.Txt_A6.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A6.TabIndex = 37
        Me.Txt_A6.TabStop = False
        Me.Txt_A6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A6
        '
        Me.Lbl_A6.AutoSize = True
        Me.Lbl_A6.Location = New System.Drawing.Point(450, 184)
        Me.Lbl_A6.Name = "Lbl_A6"
        Me.Lbl_A6.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A6.TabIndex = 36
        Me.Lbl_A6.Text = "A6:"
        '
        'Txt_Ds_A5
        '
        Me.Txt_Ds_A5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A5.Location = New System.Drawing.Point(521, 151)
        Me.Txt_Ds_A5.MaxLength = 255
        Me.Txt_Ds_A5.Name = "Txt_Ds_A5"
        Me.Txt_Ds_A5.ReadOnly = True
        Me.Txt_Ds_A5.Size = New System.Drawing.Size(417, 23)
        Me.Txt_Ds_A5.TabIndex = 35
        Me.Txt_Ds_A5.TabStop = False
        '
        'Txt_A5
        '
        Me.Txt_A5.Location = New System.Drawing.Point(480, 151)
        Me.Txt_A5.MaxLength = 2
        Me.Txt_A5.Name = "Txt_A5"
        Me.Txt_A5.ReadOnly = True
        Me.Txt_A5.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A5.TabIndex = 34
        Me.Txt_A5.TabStop = False
        Me.Txt_A5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A5
        '
        Me.Lbl_A5.AutoSize = True
        Me.Lbl_A5.Location = New System.Drawing.Point(450, 155)
        Me.Lbl_A5.Name = "Lbl_A5"
        Me.Lbl_A5.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A5.TabIndex = 33
        Me.Lbl_A5.Text = "A5:"
        '
        'Txt_Ds_A4
        '
        Me.Txt_Ds_A4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A4.Location = New System.Drawing.Point(521, 122)
        Me.Txt_Ds_A4.MaxLength = 255
        Me.Txt_Ds_A4.Name = "Txt_Ds_A4"
        Me.Txt_Ds_A4.ReadOnly = True
        Me.Txt_Ds_A4.Size = New System.Drawing.Size(417, 23)
        Me.Txt_Ds_A4.TabIndex = 32
        Me.Txt_Ds_A4.TabStop = False
        '
        'Txt_A4
        '
        Me.Txt_A4.Location = New System.Drawing.Point(480, 122)
        Me.Txt_A4.MaxLength = 2
        Me.Txt_A4.Name = "Txt_A4"
        Me.Txt_A4.ReadOnly = True
        Me.Txt_A4.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A4.TabIndex = 31
        Me.Txt_A4.TabStop = False
        Me.Txt_A4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A4
        '
        Me.Lbl_A4.AutoSize = True
        Me.Lbl_A4.Location = New System.Drawing.Point(450, 126)
        Me.Lbl_A4.Name = "Lbl_A4"
        Me.Lbl_A4.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A4.TabIndex = 30
        Me.Lbl_A4.Text = "A4:"
        '
        'Txt_Ds_A3
        '
        Me.Txt_Ds_A3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A3.Location = New System.Drawing.Point(521, 93)
        Me.Txt_Ds_A3.MaxLength = 255
        Me.Txt_Ds_A3.Name = "Txt_Ds_A3"
        Me.Txt_Ds_A3.ReadOnly = True
        Me.Txt_Ds_A3.Size = New System.Drawing.Size(417, 23)
        Me.Txt_Ds_A3.TabIndex = 29
        Me.Txt_Ds_A3.TabStop = False
        '
        'Txt_A3
        '
        Me.Txt_A3.Location = New System.Drawing.Point(480, 93)
        Me.Txt_A3.MaxLength = 2
        Me.Txt_A3.Name = "Txt_A3"
        Me.Txt_A3.ReadOnly = True
        Me.Txt_A3.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A3.TabIndex = 28
        Me.Txt_A3.TabStop = False
        Me.Txt_A3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A3
        '
        Me.Lbl_A3.AutoSize = True
        Me.Lbl_A3.Location = New System.Drawing.Point(450, 97)
        Me.Lbl_A3.Name = "Lbl_A3"
        Me.Lbl_A3.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A3.TabIndex = 27
        Me.Lbl_A3.Text = "A3:"
        '
        'Txt_Ds_A2
        '
        Me.Txt_Ds_A2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A2.Location = New System.Drawing.Point(521, 64)
        Me.Txt_Ds_A2.MaxLength = 255
        Me.Txt_Ds_A2.Name = "Txt_Ds_A2"
        Me.Txt_Ds_A2.ReadOnly = True
        Me.Txt_Ds_A2.Size = New System.Drawing.Size(417, 23)
        Me.Txt_Ds_A2.TabIndex = 26
        Me.Txt_Ds_A2.TabStop = False
        '
        'Txt_A2
        '
        Me.Txt_A2.Location = New System.Drawing.Point(480, 64)
        Me.Txt_A2.MaxLength = 2
        Me.Txt_A2.Name = "Txt_A2"
        Me.Txt_A2.ReadOnly = True
        Me.Txt_A2.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A2.TabIndex = 25
        Me.Txt_A2.TabStop = False
        Me.Txt_A2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A2
        '
        Me.Lbl_A2.AutoSize = True
        Me.Lbl_A2.Location = New System.Drawing.Point(450, 68)
        Me.Lbl_A2.Name = "Lbl_A2"
        Me.Lbl_A2.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A2.TabIndex = 24
        Me.Lbl_A2.Text = "A2:"
        '
        'Txt_Ds_A1
        '
        Me.Txt_Ds_A1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_A1.Location = New System.Drawing.Point(521, 35)
        Me.Txt_Ds_A1.MaxLength = 255
        Me.Txt_Ds_A1.Name = "Txt_Ds_A1"
        Me.Txt_Ds_A1.ReadOnly = True
        Me.Txt_Ds_A1.Size = New System.Drawing.Size(417, 23)
        Me.Txt_Ds_A1.TabIndex = 23
        Me.Txt_Ds_A1.TabStop = False
        '
        'Txt_A1
        '
        Me.Txt_A1.Location = New System.Drawing.Point(480, 35)
        Me.Txt_A1.MaxLength = 2
        Me.Txt_A1.Name = "Txt_A1"
        Me.Txt_A1.ReadOnly = True
        Me.Txt_A1.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A1.TabIndex = 22
        Me.Txt_A1.TabStop = False
        Me.Txt_A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A1
        '
        Me.Lbl_A1.AutoSize = True
        Me.Lbl_A1.Location = New System.Drawing.Point(450, 39)
        Me.Lbl_A1.Name = "Lbl_A1"
        Me.Lbl_A1.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A1.TabIndex = 21
        Me.Lbl_A1.Text = "A1:"
        '
        'Txt_Ds_Tuc
        '
        Me.Txt_Ds_Tuc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tuc.Location = New System.Drawing.Point(99, 6)
        Me.Txt_Ds_Tuc.MaxLength = 255
        Me.Txt_Ds_Tuc.Name = "Txt_Ds_Tuc"
        Me.Txt_Ds_Tuc.ReadOnly = True
        Me.Txt_Ds_Tuc.Size = New System.Drawing.Size(757, 23)
        Me.Txt_Ds_Tuc.TabIndex = 2
        Me.Txt_Ds_Tuc.TabStop = False
        '
        'Txt_Tuc
        '
        Me.Txt_Tuc.Location = New System.Drawing.Point(47, 6)
        Me.Txt_Tuc.MaxLength = 3
        Me.Txt_Tuc.Name = "Txt_Tuc"
        Me.Txt_Tuc.ReadOnly = True
        Me.Txt_Tuc.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Tuc.TabIndex = 1
        Me.Txt_Tuc.TabStop = False
        Me.Txt_Tuc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tuc
        '
        Me.Lbl_Tuc.AutoSize = True
        Me.Lbl_Tuc.Location = New System.Drawing.Point(7, 10)
        Me.Lbl_Tuc.Name = "Lbl_Tuc"
        Me.Lbl_Tuc.Size = New System.Drawing.Size(32, 15)
        Me.Lbl_Tuc.TabIndex = 0
        Me.Lbl_Tuc.Text = "TUC:"
        '
        'Txt_Ds_Cm
        '
        Me.Txt_Ds_Cm.Location = New System.Drawing.Point(99, 35)
        Me.Txt_Ds_Cm.MaxLength = 255
        Me.Txt_Ds_Cm.Name = "Txt_Ds_Cm"
        Me.Txt_Ds_Cm.ReadOnly = True
        Me.Txt_Ds_Cm.Size = New System.Drawing.Size(335, 23)
        Me.Txt_Ds_Cm.TabIndex = 7
        Me.Txt_Ds_Cm.TabStop = False
        '
        'Txt_Cm
        '
        Me.Txt_Cm.Location = New System.Drawing.Point(47, 35)
        Me.Txt_Cm.MaxLength = 3
        Me.Txt_Cm.Name = "Txt_Cm"
        Me.Txt_Cm.ReadOnly = True
        Me.Txt_Cm.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Cm.TabIndex = 6
        Me.Txt_Cm.TabStop = False
        Me.Txt_Cm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Cm
        '
        Me.Lbl_Cm.AutoSize = True
        Me.Lbl_Cm.Location = New System.Drawing.Point(7, 39)
        Me.Lbl_Cm.Name = "Lbl_Cm"
        Me.Lbl_Cm.Size = New System.Drawing.Size(29, 15)
        Me.Lbl_Cm.TabIndex = 5
        Me.Lbl_Cm.Text = "CM:"
        '
        'Txt_Ds_Ti
        '
        Me.Txt_Ds_Ti.Location = New System.Drawing.Point(99, 64)
        Me.Txt_Ds_Ti.MaxLength = 255
        Me.Txt_Ds_Ti.Name = "Txt_Ds_Ti"
        Me.Txt_Ds_Ti.ReadOnly = True
        Me.Txt_Ds_Ti.Size = New System.Drawing.Size(335, 23)
        Me.Txt_Ds_Ti.TabIndex = 10
        Me.Txt_Ds_Ti.TabStop = False
        '
        'Txt_Ti
        '
        Me.Txt_Ti.Location = New System.Drawing.Point(47, 64)
        Me.Txt_Ti.MaxLength = 2
        Me.Txt_Ti.Name = "Txt_Ti"
        Me.Txt_Ti.ReadOnly = True
        Me.Txt_Ti.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Ti.TabIndex = 9
        Me.Txt_Ti.TabStop = False
        Me.Txt_Ti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ti
        '
        Me.Lbl_Ti.AutoSize = True
        Me.Lbl_Ti.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Ti.Name = "Lbl_Ti"
        Me.Lbl_Ti.Size = New System.Drawing.Size(19, 15)
        Me.Lbl_Ti.TabIndex = 8
        Me.Lbl_Ti.Text = "TI:"
        '
        'Txt_Odi
        '
        Me.Txt_Odi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Odi.Location = New System.Drawing.Point(892, 6)
        Me.Txt_Odi.MaxLength = 99
        Me.Txt_Odi.Name = "Txt_Odi"
        Me.Txt_Odi.ReadOnly = True
        Me.Txt_Odi.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Odi.TabIndex = 4
        Me.Txt_Odi.TabStop = False
        '
        'Lbl_Odi
        '
        Me.Lbl_Odi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Odi.AutoSize = True
        Me.Lbl_Odi.Location = New System.Drawing.Point(862, 10)
        Me.Lbl_Odi.Name = "Lbl_Odi"
        Me.Lbl_Odi.Size = New System.Drawing.Size(30, 15)
        Me.Lbl_Odi.TabIndex = 3
        Me.Lbl_Odi.Text = "ODI:"
        '
        'Tcl_Dados_Tpg_Un_Consumidor
        '
        Me.Tcl_Dados_Tpg_Un_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Un_Consumidor.Controls.Add(Me.Dwg_Vw_UnC_Rl)
        Me.Tcl_Dados_Tpg_Un_Consumidor.Controls.Add(Me.Tsp_Vw_UnC_Rl)
        Me.Tcl_Dados_Tpg_Un_Consumidor.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Un_Consumidor.Name = "Tcl_Dados_Tpg_Un_Consumidor"
        Me.Tcl_Dados_Tpg_Un_Consumidor.Size = New System.Drawing.Size(948, 209)
        Me.Tcl_Dados_Tpg_Un_Consumidor.TabIndex = 6
        Me.Tcl_Dados_Tpg_Un_Consumidor.Text = "UC"
        '
        'Chk_Novo_Medicao
        '
        Me.Chk_Novo_Medicao.AutoSize = True
        Me.Chk_Novo_Medicao.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Novo_Medicao.Enabled = False
        Me.Chk_Novo_Medicao.Location = New System.Drawing.Point(793, 0)
        Me.Chk_Novo_Medicao.Name = "Chk_Novo_Medicao"
        Me.Chk_Novo_Medicao.Size = New System.Drawing.Size(106, 19)
        Me.Chk_Novo_Medicao.TabIndex = 47
        Me.Chk_Novo_Medicao.TabStop = False
        Me.Chk_Novo_Medicao.Text = "Medidor Novo:"
        Me.Chk_Novo_Medicao.UseVisualStyleBackColor = True
        Me.Chk_Novo_Medicao.Visible = False
        '
        'Chk_Novo_Medicao_Del
        '
        Me.Chk_Novo_Medicao_Del.AutoSize = True
        Me.Chk_Novo_Medicao_Del.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Novo_Medicao_Del.Enabled = False
        Me.Chk_Novo_Medicao_Del.Location = New System.Drawing.Point(793, 0)
        Me.Chk_Novo_Medicao_Del.Name = "Chk_Novo_Medicao_Del"
        Me.Chk_Novo_Medicao_Del.Size = New System.Drawing.Size(106, 19)
        Me.Chk_Novo_Medicao_Del.TabIndex = 48
        Me.Chk_Novo_Medicao_Del.TabStop = False
        Me.Chk_Novo_Medicao_Del.Text = "Medidor Novo:"
        Me.Chk_Novo_Medicao_Del.UseVisualStyleBackColor = True
        Me.Chk_Novo_Medicao_Del.Visible = False
        '
        'Chk_Novo_Medicao_Dlo
        '
        Me.Chk_Novo_Medicao_Dlo.AutoSize = True
        Me.Chk_Novo_Medicao_Dlo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Novo_Medicao_Dlo.Enabled = False
        Me.Chk_Novo_Medicao_Dlo.Location = New System.Drawing.Point(793, 0)
        Me.Chk_Novo_Medicao_Dlo.Name = "Chk_Novo_Medicao_Dlo"
        Me.Chk_Novo_Medicao_Dlo.Size = New System.Drawing.Size(106, 19)
        Me.Chk_Novo_Medicao_Dlo.TabIndex = 49
        Me.Chk_Novo_Medicao_Dlo.TabStop = False
        Me.Chk_Novo_Medicao_Dlo.Text = "Medidor Novo:"
        Me.Chk_Novo_Medicao_Dlo.UseVisualStyleBackColor = True
        Me.Chk_Novo_Medicao_Dlo.Visible = False
        '
        'Dwg_Vw_UnC_Rl
        '
        Me.Dwg_Vw_UnC_Rl.AllowUserToAddRows = False
        Me.Dwg_Vw_UnC_Rl.AllowUserToDeleteRows = False
        Me.Dwg_Vw_UnC_Rl.AllowUserToOrderColumns = True
        Me.Dwg_Vw_UnC_Rl.AllowUserToResizeRows = False
        Me.Dwg_Vw_UnC_Rl.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Vw_UnC_Rl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Vw_UnC_Rl.EnableHeadersVisualStyles = False
        Me.Dwg_Vw_UnC_Rl.Location = New System.Drawing.Point(0, 28)
        Me.Dwg_Vw_UnC_Rl.MultiSelect = False
        Me.Dwg_Vw_UnC_Rl.Name = "Dwg_Vw_UnC_Rl"
        Me.Dwg_Vw_UnC_Rl.ReadOnly = True
        Me.Dwg_Vw_UnC_Rl.RowHeadersVisible = False
        Me.Dwg_Vw_UnC_Rl.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Vw_UnC_Rl.ShowCellErrors = False
        Me.Dwg_Vw_UnC_Rl.ShowCellToolTips = False
        Me.Dwg_Vw_UnC_Rl.ShowEditingIcon = False
        Me.Dwg_Vw_UnC_Rl.ShowRowErrors = False
        Me.Dwg_Vw_UnC_Rl.Size = New System.Drawing.Size(948, 181)
        Me.Dwg_Vw_UnC_Rl.TabIndex = 3
        '
        'Tsp_Vw_UnC_Rl
        '
        Me.Tsp_Vw_UnC_Rl.AutoSize = False
        Me.Tsp_Vw_UnC_Rl.BackColor = System.Drawing.SystemColors.Control
        Me.Tsp_Vw_UnC_Rl.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Vw_UnC_Rl.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Vw_UnC_Rl_Tsl_Qtd_Total, Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total, Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao})
        Me.Tsp_Vw_UnC_Rl.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Vw_UnC_Rl.Name = "Tsp_Vw_UnC_Rl"
        Me.Tsp_Vw_UnC_Rl.Size = New System.Drawing.Size(948, 28)
        Me.Tsp_Vw_UnC_Rl.TabIndex = 2
        Me.Tsp_Vw_UnC_Rl.Text = "Barra de Opções Unidade Consumidora"
        '
        'Tsp_Vw_UnC_Rl_Tsl_Qtd_Total
        '
        Me.Tsp_Vw_UnC_Rl_Tsl_Qtd_Total.Name = "Tsp_Vw_UnC_Rl_Tsl_Qtd_Total"
        Me.Tsp_Vw_UnC_Rl_Tsl_Qtd_Total.Size = New System.Drawing.Size(58, 25)
        Me.Tsp_Vw_UnC_Rl_Tsl_Qtd_Total.Text = "Qtd.Total:"
        '
        'Tsp_Vw_UnC_Rl_Tst_Qtd_Total
        '
        Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total.Enabled = False
        Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total.Name = "Tsp_Vw_UnC_Rl_Tst_Qtd_Total"
        Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total.ReadOnly = True
        Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total.Size = New System.Drawing.Size(100, 28)
        Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Vw_UnC_Rl_Tsddb_Opcao
        '
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar, Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir, Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar})
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao.Image = My.Resources.Resources.Opcao16x16
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao.Name = "Tsp_Vw_UnC_Rl_Tsddb_Opcao"
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao.Size = New System.Drawing.Size(29, 25)
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao.Text = "ToolStripDropDownButton1"
        '
        'Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar
        '
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar.Image = My.Resources.Resources.Excel16x16
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar.Name = "Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar"
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar.Size = New System.Drawing.Size(120, 22)
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar.Text = "Exportar"
        '
        'Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir
        '
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir.Image = My.Resources.Resources.Impressora16x16
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir.Name = "Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir"
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir.Size = New System.Drawing.Size(120, 22)
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir.Text = "Imprimir"
        '
        'Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar
        '
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar.Image = My.Resources.Resources._22
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar.Name = "Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar"
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar.Size = New System.Drawing.Size(120, 22)
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar.Text = "Carregar"
        '
        'Frm_Cadastro_Eq_Medidor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(973, 433)
        Me.Controls.Add(Me.Chk_Novo_Medicao_Dlo)
        Me.Controls.Add(Me.Chk_Novo_Medicao_Del)
        Me.Controls.Add(Me.Chk_Novo_Medicao)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(989, 472)
        Me.Name = "Frm_Cadastro_Eq_Medidor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Equipamento Medidor"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.PerformLayout()
        Me.Tcl_Dados_Tpg_Fase_Caracteristica.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Fase_Caracteristica.PerformLayout()
        Me.Tcl_Dados_Tpg_Outros.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Outros.PerformLayout()
        Me.Tcl_Dados_Tpg_Localizacao.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Localizacao.PerformLayout()
        Me.Tcl_Dados_Tpg_Constante_Datas.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Constante_Datas.PerformLayout()
        Me.Tcl_Dados_Tpg_MCPSE.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_MCPSE.PerformLayout()
        Me.Tcl_Dados_Tpg_Un_Consumidor.ResumeLayout(False)
        CType(Me.Dwg_Vw_UnC_Rl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tsp_Vw_UnC_Rl.ResumeLayout(False)
        Me.Tsp_Vw_UnC_Rl.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
