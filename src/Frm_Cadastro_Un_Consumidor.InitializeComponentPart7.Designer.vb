Partial Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Txt_Ds_Conjunto_Medicao
        '
        Me.Txt_Ds_Conjunto_Medicao.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Conjunto_Medicao.TabIndex = 9
        Me.Txt_Ds_Conjunto_Medicao.TabStop = False
        '
        'Txt_Id_Conjunto_Medicao
        '
        Me.Txt_Id_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Conjunto_Medicao.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Conjunto_Medicao.MaxLength = 20
        Me.Txt_Id_Conjunto_Medicao.Name = "Txt_Id_Conjunto_Medicao"
        Me.Txt_Id_Conjunto_Medicao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Conjunto_Medicao.TabIndex = 1
        Me.Txt_Id_Conjunto_Medicao.Text = "0"
        Me.Txt_Id_Conjunto_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Localiza_Conjunto_Medicao
        '
        Me.Btn_Localiza_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Conjunto_Medicao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Conjunto_Medicao.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Conjunto_Medicao.Name = "Btn_Localiza_Conjunto_Medicao"
        Me.Btn_Localiza_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Conjunto_Medicao.TabIndex = 2
        Me.Btn_Localiza_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Conjunto_Medicao, "Localiza")
        Me.Btn_Localiza_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Lbl_Distribuidora
        '
        Me.Lbl_Distribuidora.AutoSize = True
        Me.Lbl_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Distribuidora.Location = New System.Drawing.Point(6, 82)
        Me.Lbl_Distribuidora.Name = "Lbl_Distribuidora"
        Me.Lbl_Distribuidora.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Distribuidora.TabIndex = 14
        Me.Lbl_Distribuidora.Text = "Distrib.:"
        Me.Lbl_Distribuidora.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Distribuidora
        '
        Me.Txt_Id_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Distribuidora.Location = New System.Drawing.Point(73, 78)
        Me.Txt_Id_Distribuidora.MaxLength = 20
        Me.Txt_Id_Distribuidora.Name = "Txt_Id_Distribuidora"
        Me.Txt_Id_Distribuidora.ReadOnly = True
        Me.Txt_Id_Distribuidora.Size = New System.Drawing.Size(68, 23)
        Me.Txt_Id_Distribuidora.TabIndex = 15
        Me.Txt_Id_Distribuidora.TabStop = False
        Me.Txt_Id_Distribuidora.Text = "0"
        Me.Txt_Id_Distribuidora.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sg_Distribuidora
        '
        Me.Txt_Sg_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Distribuidora.Location = New System.Drawing.Point(147, 78)
        Me.Txt_Sg_Distribuidora.MaxLength = 30
        Me.Txt_Sg_Distribuidora.Name = "Txt_Sg_Distribuidora"
        Me.Txt_Sg_Distribuidora.ReadOnly = True
        Me.Txt_Sg_Distribuidora.Size = New System.Drawing.Size(140, 23)
        Me.Txt_Sg_Distribuidora.TabIndex = 16
        Me.Txt_Sg_Distribuidora.TabStop = False
        '
        'Txt_Ds_Distribuidora
        '
        Me.Txt_Ds_Distribuidora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Distribuidora.Location = New System.Drawing.Point(293, 78)
        Me.Txt_Ds_Distribuidora.MaxLength = 255
        Me.Txt_Ds_Distribuidora.Name = "Txt_Ds_Distribuidora"
        Me.Txt_Ds_Distribuidora.ReadOnly = True
        Me.Txt_Ds_Distribuidora.Size = New System.Drawing.Size(360, 23)
        Me.Txt_Ds_Distribuidora.TabIndex = 17
        Me.Txt_Ds_Distribuidora.TabStop = False
        '
        'Dtp_Dt_Conexao
        '
        Me.Dtp_Dt_Conexao.Enabled = False
        Me.Dtp_Dt_Conexao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Conexao.Location = New System.Drawing.Point(851, 49)
        Me.Dtp_Dt_Conexao.Name = "Dtp_Dt_Conexao"
        Me.Dtp_Dt_Conexao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Conexao.TabIndex = 13
        Me.Dtp_Dt_Conexao.TabStop = False
        '
        'Lbl_Dt_Conexao
        '
        Me.Lbl_Dt_Conexao.AutoSize = True
        Me.Lbl_Dt_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Conexao.Location = New System.Drawing.Point(794, 53)
        Me.Lbl_Dt_Conexao.Name = "Lbl_Dt_Conexao"
        Me.Lbl_Dt_Conexao.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Dt_Conexao.TabIndex = 12
        Me.Lbl_Dt_Conexao.Text = "Conexão:"
        Me.Lbl_Dt_Conexao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Dados
        '
        Me.Gbx_Dados.Controls.Add(Me.Txt_Zlc)
        Me.Gbx_Dados.Controls.Add(Me.Dtp_Dt_Ligacao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Dt_Ligacao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Uc)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Conta)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Livro)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id_Uc)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Zona)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Zona)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Rota)
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Rota)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Dtp_Dt_Conexao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Dt_Conexao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Distribuidora)
        Me.Gbx_Dados.Location = New System.Drawing.Point(9, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(955, 107)
        Me.Gbx_Dados.TabIndex = 1
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados da Unidade Consumidor"
        '
        'Txt_Zlc
        '
        Me.Txt_Zlc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Zlc.Location = New System.Drawing.Point(395, 20)
        Me.Txt_Zlc.MaxLength = 11
        Me.Txt_Zlc.Name = "Txt_Zlc"
        Me.Txt_Zlc.Size = New System.Drawing.Size(78, 23)
        Me.Txt_Zlc.TabIndex = 6
        Me.Txt_Zlc.Text = "00000000000"
        Me.Txt_Zlc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dtp_Dt_Ligacao
        '
        Me.Dtp_Dt_Ligacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Ligacao.Checked = False
        Me.Dtp_Dt_Ligacao.Enabled = False
        Me.Dtp_Dt_Ligacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Ligacao.Location = New System.Drawing.Point(851, 78)
        Me.Dtp_Dt_Ligacao.Name = "Dtp_Dt_Ligacao"
        Me.Dtp_Dt_Ligacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Ligacao.TabIndex = 21
        Me.Dtp_Dt_Ligacao.TabStop = False
        '
        'Lbl_Dt_Ligacao
        '
        Me.Lbl_Dt_Ligacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Ligacao.AutoSize = True
        Me.Lbl_Dt_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Ligacao.Location = New System.Drawing.Point(800, 82)
        Me.Lbl_Dt_Ligacao.Name = "Lbl_Dt_Ligacao"
        Me.Lbl_Dt_Ligacao.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Dt_Ligacao.TabIndex = 20
        Me.Lbl_Dt_Ligacao.Text = "Ligação:"
        Me.Lbl_Dt_Ligacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Uc
        '
        Me.Txt_Id_Uc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Uc.Location = New System.Drawing.Point(702, 21)
        Me.Txt_Id_Uc.MaxLength = 3
        Me.Txt_Id_Uc.Name = "Txt_Id_Uc"
        Me.Txt_Id_Uc.ReadOnly = True
        Me.Txt_Id_Uc.Size = New System.Drawing.Size(92, 23)
        Me.Txt_Id_Uc.TabIndex = 8
        Me.Txt_Id_Uc.TabStop = False
        Me.Txt_Id_Uc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Conta
        '
        Me.Txt_Conta.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Conta.Location = New System.Drawing.Point(340, 20)
        Me.Txt_Conta.MaxLength = 6
        Me.Txt_Conta.Name = "Txt_Conta"
        Me.Txt_Conta.Size = New System.Drawing.Size(49, 23)
        Me.Txt_Conta.TabIndex = 5
        Me.Txt_Conta.Text = "000000"
        Me.Txt_Conta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Livro
        '
        Me.Txt_Livro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Livro.Location = New System.Drawing.Point(293, 20)
        Me.Txt_Livro.MaxLength = 2
        Me.Txt_Livro.Name = "Txt_Livro"
        Me.Txt_Livro.Size = New System.Drawing.Size(41, 23)
        Me.Txt_Livro.TabIndex = 4
        Me.Txt_Livro.Text = "00"
        Me.Txt_Livro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Id_Uc
        '
        Me.Lbl_Id_Uc.AutoSize = True
        Me.Lbl_Id_Uc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Uc.Location = New System.Drawing.Point(638, 25)
        Me.Lbl_Id_Uc.Name = "Lbl_Id_Uc"
        Me.Lbl_Id_Uc.Size = New System.Drawing.Size(64, 15)
        Me.Lbl_Id_Uc.TabIndex = 7
        Me.Lbl_Id_Uc.Text = "Comercial:"
        Me.Lbl_Id_Uc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Zona
        '
        Me.Txt_Zona.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Zona.Location = New System.Drawing.Point(246, 20)
        Me.Txt_Zona.MaxLength = 3
        Me.Txt_Zona.Name = "Txt_Zona"
        Me.Txt_Zona.Size = New System.Drawing.Size(41, 23)
        Me.Txt_Zona.TabIndex = 3
        Me.Txt_Zona.Text = "000"
        Me.Txt_Zona.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Zona
        '
        Me.Lbl_Zona.AutoSize = True
        Me.Lbl_Zona.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Zona.Location = New System.Drawing.Point(209, 24)
        Me.Lbl_Zona.Name = "Lbl_Zona"
        Me.Lbl_Zona.Size = New System.Drawing.Size(31, 15)
        Me.Lbl_Zona.TabIndex = 2
        Me.Lbl_Zona.Text = "ZLC:"
        Me.Lbl_Zona.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Rota
        '
        Me.Txt_Rota.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Rota.Location = New System.Drawing.Point(699, 78)
        Me.Txt_Rota.MaxLength = 3
        Me.Txt_Rota.Name = "Txt_Rota"
        Me.Txt_Rota.ReadOnly = True
        Me.Txt_Rota.Size = New System.Drawing.Size(95, 23)
        Me.Txt_Rota.TabIndex = 19
        Me.Txt_Rota.TabStop = False
        Me.Txt_Rota.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Chk_Ativo
        '
        Me.Chk_Ativo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Ativo.AutoSize = True
        Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Ativo.Checked = True
        Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ativo.Enabled = False
        Me.Chk_Ativo.Location = New System.Drawing.Point(889, 22)
        Me.Chk_Ativo.Name = "Chk_Ativo"
        Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
        Me.Chk_Ativo.TabIndex = 9
        Me.Chk_Ativo.TabStop = False
        Me.Chk_Ativo.Text = "Ativo:"
        Me.Chk_Ativo.UseVisualStyleBackColor = True
        '
        'Txt_Descricao
        '
        Me.Txt_Descricao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Descricao.Location = New System.Drawing.Point(73, 49)
        Me.Txt_Descricao.MaxLength = 255
        Me.Txt_Descricao.Name = "Txt_Descricao"
        Me.Txt_Descricao.Size = New System.Drawing.Size(721, 23)
        Me.Txt_Descricao.TabIndex = 11
        '
        'Lbl_Rota
        '
        Me.Lbl_Rota.AutoSize = True
        Me.Lbl_Rota.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Rota.Location = New System.Drawing.Point(659, 82)
        Me.Lbl_Rota.Name = "Lbl_Rota"
        Me.Lbl_Rota.Size = New System.Drawing.Size(34, 15)
        Me.Lbl_Rota.TabIndex = 18
        Me.Lbl_Rota.Text = "Rota:"
        Me.Lbl_Rota.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Descricao
        '
        Me.Lbl_Descricao.AutoSize = True
        Me.Lbl_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Descricao.Location = New System.Drawing.Point(6, 52)
        Me.Lbl_Descricao.Name = "Lbl_Descricao"
        Me.Lbl_Descricao.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Descricao.TabIndex = 10
        Me.Lbl_Descricao.Text = "Descrição:"
        Me.Lbl_Descricao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id
        '
        Me.Txt_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id.Location = New System.Drawing.Point(73, 20)
        Me.Txt_Id.MaxLength = 20
        Me.Txt_Id.Name = "Txt_Id"
        Me.Txt_Id.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id.TabIndex = 1
        Me.Txt_Id.Text = "0"
        Me.Txt_Id.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id
        '
        Me.Lbl_Id.AutoSize = True
        Me.Lbl_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id.Location = New System.Drawing.Point(6, 23)
        Me.Lbl_Id.Name = "Lbl_Id"
        Me.Lbl_Id.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id.TabIndex = 0
        Me.Lbl_Id.Text = "Código:"
        Me.Lbl_Id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Frm_Cadastro_Un_Consumidor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(973, 491)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(989, 530)
        Me.Name = "Frm_Cadastro_Un_Consumidor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Unidade Consumidor"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.PerformLayout()
        Me.Tcl_Dados_Tpg_Localizacao.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Localizacao.PerformLayout()
        Me.Tcl_Dados_Tpg_Logradouro.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Logradouro.PerformLayout()
        Me.Tcl_Dados_Tpg_Coordenadas.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Coordenadas.PerformLayout()
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.PerformLayout()
        Me.Pnl_Dados_Eq_Medidor.ResumeLayout(False)
        Me.Pnl_Dados_Eq_Medidor.PerformLayout()
        Me.Pnl_Dados_Ramal_Ligacao.ResumeLayout(False)
        Me.Pnl_Dados_Ramal_Ligacao.PerformLayout()
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub


End Class
