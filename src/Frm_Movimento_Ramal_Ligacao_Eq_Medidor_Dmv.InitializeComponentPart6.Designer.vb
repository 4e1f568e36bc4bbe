Partial Class Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Dwg_Valida_Total_Retirar_Estilo_Linhas As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Dwg_Valida_Total_Retirar_Estilo_Cabecalho As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle

        Me.Tlp_Validacao_Laudo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Validacao_Laudo.Controls.Add(Me.Txt_Analise_Laudo, 0, 1)
        Me.Tlp_Validacao_Laudo.Controls.Add(Me.Dwg_Valida_Total_Retirar, 0, 0)
        Me.Tlp_Validacao_Laudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Validacao_Laudo.Location = New System.Drawing.Point(0, 0)
        Me.Tlp_Validacao_Laudo.Margin = New System.Windows.Forms.Padding(0)
        Me.Tlp_Validacao_Laudo.Name = "Tlp_Validacao_Laudo"
        Me.Tlp_Validacao_Laudo.RowCount = 2
        Me.Tlp_Validacao_Laudo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao_Laudo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao_Laudo.Size = New System.Drawing.Size(942, 243)
        Me.Tlp_Validacao_Laudo.TabIndex = 0
        '
        'Txt_Analise_Laudo
        '
        Me.Txt_Analise_Laudo.AcceptsReturn = True
        Me.Txt_Analise_Laudo.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Laudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Laudo.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Analise_Laudo.Location = New System.Drawing.Point(3, 124)
        Me.Txt_Analise_Laudo.Multiline = True
        Me.Txt_Analise_Laudo.Name = "Txt_Analise_Laudo"
        Me.Txt_Analise_Laudo.ReadOnly = True
        Me.Txt_Analise_Laudo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Analise_Laudo.Size = New System.Drawing.Size(936, 116)
        Me.Txt_Analise_Laudo.TabIndex = 1
        Me.Txt_Analise_Laudo.TabStop = False
        '
        'Dwg_Valida_Total_Retirar
        '
        Me.Dwg_Valida_Total_Retirar.AllowUserToOrderColumns = True
        Me.Dwg_Valida_Total_Retirar.AllowUserToResizeRows = False
        Dwg_Valida_Total_Retirar_Estilo_Linhas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Valida_Total_Retirar.AlternatingRowsDefaultCellStyle = Dwg_Valida_Total_Retirar_Estilo_Linhas
        Me.Dwg_Valida_Total_Retirar.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Valida_Total_Retirar.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Valida_Total_Retirar.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Dwg_Valida_Total_Retirar_Estilo_Cabecalho.BackColor = System.Drawing.SystemColors.Control
        Dwg_Valida_Total_Retirar_Estilo_Cabecalho.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dwg_Valida_Total_Retirar_Estilo_Cabecalho.ForeColor = System.Drawing.SystemColors.WindowText
        Dwg_Valida_Total_Retirar_Estilo_Cabecalho.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Dwg_Valida_Total_Retirar_Estilo_Cabecalho.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Valida_Total_Retirar.ColumnHeadersDefaultCellStyle = Dwg_Valida_Total_Retirar_Estilo_Cabecalho
        Me.Dwg_Valida_Total_Retirar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Valida_Total_Retirar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Valida_Total_Retirar.EnableHeadersVisualStyles = False
        Me.Dwg_Valida_Total_Retirar.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Valida_Total_Retirar.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Valida_Total_Retirar.Name = "Dwg_Valida_Total_Retirar"
        Me.Dwg_Valida_Total_Retirar.ReadOnly = True
        Me.Dwg_Valida_Total_Retirar.RowHeadersVisible = False
        Me.Dwg_Valida_Total_Retirar.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Valida_Total_Retirar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Valida_Total_Retirar.ShowCellToolTips = False
        Me.Dwg_Valida_Total_Retirar.Size = New System.Drawing.Size(936, 115)
        Me.Dwg_Valida_Total_Retirar.TabIndex = 0
        Me.Dwg_Valida_Total_Retirar.TabStop = False
        '
        'Txt_Id_Situacao_Un_Consumidor
        '
        Me.Txt_Id_Situacao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Un_Consumidor.Location = New System.Drawing.Point(73, 91)
        Me.Txt_Id_Situacao_Un_Consumidor.MaxLength = 20
        Me.Txt_Id_Situacao_Un_Consumidor.Name = "Txt_Id_Situacao_Un_Consumidor"
        Me.Txt_Id_Situacao_Un_Consumidor.ReadOnly = True
        Me.Txt_Id_Situacao_Un_Consumidor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Un_Consumidor.TabIndex = 21
        Me.Txt_Id_Situacao_Un_Consumidor.TabStop = False
        Me.Txt_Id_Situacao_Un_Consumidor.Text = "0"
        Me.Txt_Id_Situacao_Un_Consumidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Posicao_Un_Consumidor
        '
        Me.Lbl_Posicao_Un_Consumidor.AutoSize = True
        Me.Lbl_Posicao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao_Un_Consumidor.Location = New System.Drawing.Point(6, 120)
        Me.Lbl_Posicao_Un_Consumidor.Name = "Lbl_Posicao_Un_Consumidor"
        Me.Lbl_Posicao_Un_Consumidor.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao_Un_Consumidor.TabIndex = 26
        Me.Lbl_Posicao_Un_Consumidor.Text = "Posição:"
        Me.Lbl_Posicao_Un_Consumidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Posicao_Un_Consumidor
        '
        Me.Txt_Id_Posicao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Posicao_Un_Consumidor.Location = New System.Drawing.Point(73, 116)
        Me.Txt_Id_Posicao_Un_Consumidor.MaxLength = 20
        Me.Txt_Id_Posicao_Un_Consumidor.Name = "Txt_Id_Posicao_Un_Consumidor"
        Me.Txt_Id_Posicao_Un_Consumidor.ReadOnly = True
        Me.Txt_Id_Posicao_Un_Consumidor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Posicao_Un_Consumidor.TabIndex = 27
        Me.Txt_Id_Posicao_Un_Consumidor.TabStop = False
        Me.Txt_Id_Posicao_Un_Consumidor.Text = "0"
        Me.Txt_Id_Posicao_Un_Consumidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Posicao_Un_Consumidor
        '
        Me.Txt_Sg_Posicao_Un_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Posicao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Posicao_Un_Consumidor.Location = New System.Drawing.Point(209, 116)
        Me.Txt_Sg_Posicao_Un_Consumidor.MaxLength = 2
        Me.Txt_Sg_Posicao_Un_Consumidor.Name = "Txt_Sg_Posicao_Un_Consumidor"
        Me.Txt_Sg_Posicao_Un_Consumidor.ReadOnly = True
        Me.Txt_Sg_Posicao_Un_Consumidor.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Posicao_Un_Consumidor.TabIndex = 28
        Me.Txt_Sg_Posicao_Un_Consumidor.TabStop = False
        Me.Txt_Sg_Posicao_Un_Consumidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Posicao_Un_Consumidor
        '
        Me.Txt_Ds_Posicao_Un_Consumidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Posicao_Un_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Posicao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Posicao_Un_Consumidor.Location = New System.Drawing.Point(258, 116)
        Me.Txt_Ds_Posicao_Un_Consumidor.MaxLength = 255
        Me.Txt_Ds_Posicao_Un_Consumidor.Name = "Txt_Ds_Posicao_Un_Consumidor"
        Me.Txt_Ds_Posicao_Un_Consumidor.ReadOnly = True
        Me.Txt_Ds_Posicao_Un_Consumidor.Size = New System.Drawing.Size(502, 23)
        Me.Txt_Ds_Posicao_Un_Consumidor.TabIndex = 29
        Me.Txt_Ds_Posicao_Un_Consumidor.TabStop = False
        '
        'Lbl_Situacao_Un_Consumidor
        '
        Me.Lbl_Situacao_Un_Consumidor.AutoSize = True
        Me.Lbl_Situacao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Un_Consumidor.Location = New System.Drawing.Point(6, 95)
        Me.Lbl_Situacao_Un_Consumidor.Name = "Lbl_Situacao_Un_Consumidor"
        Me.Lbl_Situacao_Un_Consumidor.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Un_Consumidor.TabIndex = 20
        Me.Lbl_Situacao_Un_Consumidor.Text = "Situação:"
        Me.Lbl_Situacao_Un_Consumidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Situacao_Un_Consumidor
        '
        Me.Txt_Sg_Situacao_Un_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Un_Consumidor.Location = New System.Drawing.Point(209, 91)
        Me.Txt_Sg_Situacao_Un_Consumidor.MaxLength = 2
        Me.Txt_Sg_Situacao_Un_Consumidor.Name = "Txt_Sg_Situacao_Un_Consumidor"
        Me.Txt_Sg_Situacao_Un_Consumidor.ReadOnly = True
        Me.Txt_Sg_Situacao_Un_Consumidor.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Situacao_Un_Consumidor.TabIndex = 22
        Me.Txt_Sg_Situacao_Un_Consumidor.TabStop = False
        Me.Txt_Sg_Situacao_Un_Consumidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Situacao_Un_Consumidor
        '
        Me.Txt_Ds_Situacao_Un_Consumidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Un_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Un_Consumidor.Location = New System.Drawing.Point(258, 91)
        Me.Txt_Ds_Situacao_Un_Consumidor.MaxLength = 255
        Me.Txt_Ds_Situacao_Un_Consumidor.Name = "Txt_Ds_Situacao_Un_Consumidor"
        Me.Txt_Ds_Situacao_Un_Consumidor.ReadOnly = True
        Me.Txt_Ds_Situacao_Un_Consumidor.Size = New System.Drawing.Size(502, 23)
        Me.Txt_Ds_Situacao_Un_Consumidor.TabIndex = 23
        Me.Txt_Ds_Situacao_Un_Consumidor.TabStop = False
        '
        'Txt_Dt_Conexao
        '
        Me.Txt_Dt_Conexao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Conexao.Location = New System.Drawing.Point(835, 66)
        Me.Txt_Dt_Conexao.MaxLength = 255
        Me.Txt_Dt_Conexao.Name = "Txt_Dt_Conexao"
        Me.Txt_Dt_Conexao.ReadOnly = True
        Me.Txt_Dt_Conexao.Size = New System.Drawing.Size(95, 23)
        Me.Txt_Dt_Conexao.TabIndex = 19
        Me.Txt_Dt_Conexao.TabStop = False
        Me.Txt_Dt_Conexao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Conexao
        '
        Me.Lbl_Dt_Conexao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Conexao.AutoSize = True
        Me.Lbl_Dt_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Conexao.Location = New System.Drawing.Point(766, 70)
        Me.Lbl_Dt_Conexao.Name = "Lbl_Dt_Conexao"
        Me.Lbl_Dt_Conexao.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Dt_Conexao.TabIndex = 18
        Me.Lbl_Dt_Conexao.Text = "Conexão:"
        Me.Lbl_Dt_Conexao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Dt_Desligamento
        '
        Me.Txt_Dt_Desligamento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Desligamento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Desligamento.Location = New System.Drawing.Point(835, 91)
        Me.Txt_Dt_Desligamento.MaxLength = 255
        Me.Txt_Dt_Desligamento.Name = "Txt_Dt_Desligamento"
        Me.Txt_Dt_Desligamento.ReadOnly = True
        Me.Txt_Dt_Desligamento.Size = New System.Drawing.Size(95, 23)
        Me.Txt_Dt_Desligamento.TabIndex = 25
        Me.Txt_Dt_Desligamento.TabStop = False
        Me.Txt_Dt_Desligamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Desligamento
        '
        Me.Lbl_Dt_Desligamento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Desligamento.AutoSize = True
        Me.Lbl_Dt_Desligamento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Desligamento.Location = New System.Drawing.Point(766, 95)
        Me.Lbl_Dt_Desligamento.Name = "Lbl_Dt_Desligamento"
        Me.Lbl_Dt_Desligamento.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Dt_Desligamento.TabIndex = 24
        Me.Lbl_Dt_Desligamento.Text = "Últ.Desl.:"
        Me.Lbl_Dt_Desligamento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Dt_Desativacao
        '
        Me.Txt_Dt_Desativacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Desativacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Desativacao.Location = New System.Drawing.Point(835, 116)
        Me.Txt_Dt_Desativacao.MaxLength = 255
        Me.Txt_Dt_Desativacao.Name = "Txt_Dt_Desativacao"
        Me.Txt_Dt_Desativacao.ReadOnly = True
        Me.Txt_Dt_Desativacao.Size = New System.Drawing.Size(95, 23)
        Me.Txt_Dt_Desativacao.TabIndex = 31
        Me.Txt_Dt_Desativacao.TabStop = False
        Me.Txt_Dt_Desativacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Desativacao
        '
        Me.Lbl_Dt_Desativacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Desativacao.AutoSize = True
        Me.Lbl_Dt_Desativacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Desativacao.Location = New System.Drawing.Point(766, 120)
        Me.Lbl_Dt_Desativacao.Name = "Lbl_Dt_Desativacao"
        Me.Lbl_Dt_Desativacao.Size = New System.Drawing.Size(60, 15)
        Me.Lbl_Dt_Desativacao.TabIndex = 30
        Me.Lbl_Dt_Desativacao.Text = "Últ.Desat.:"
        Me.Lbl_Dt_Desativacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(956, 525)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(972, 518)
        Me.Name = "Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Movimento do Ramal de Ligação / Equipamento Medidor"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Gbx_Tipo_Motivo_Movimento.ResumeLayout(False)
        Me.Gbx_Tipo_Motivo_Movimento.PerformLayout()
        Me.Gbx_Pat.ResumeLayout(False)
        Me.Gbx_Pat.PerformLayout()
        Me.Gbx_Os_Comercial.ResumeLayout(False)
        Me.Gbx_Os_Comercial.PerformLayout()
        Me.Gbx_Un_Consumidor.ResumeLayout(False)
        Me.Gbx_Un_Consumidor.PerformLayout()
        Me.Tcl_Dados_Tpg_Ramal_Ligacao.ResumeLayout(False)
        Me.Tcl_Ramal_Ligacao.ResumeLayout(False)
        Me.Tcl_Ramal_Ligacao_Tpg_Dados.ResumeLayout(False)
        Me.Tcl_Ramal_Ligacao_Tpg_Dados.PerformLayout()
        Me.Tcl_Ramal_Ligacao_Tpg_Laudo_Almoxarifado.ResumeLayout(False)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox.ResumeLayout(False)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.ResumeLayout(False)
        CType(Me.Dwg_Ramal_Ligacao_Laudo_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.ResumeLayout(False)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.PerformLayout()
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.ResumeLayout(False)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.PerformLayout()
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Total.ResumeLayout(False)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Total.PerformLayout()
        Me.Tcl_Ramal_Ligacao_Tpg_Saida_Almoxarifado.ResumeLayout(False)
        Me.Pnl_Ramal_Ligacao_Saida_Almox.ResumeLayout(False)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.ResumeLayout(False)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.ResumeLayout(False)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.PerformLayout()
        CType(Me.Dwg_Ramal_Ligacao_Saida_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Total.ResumeLayout(False)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Total.PerformLayout()
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.ResumeLayout(False)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.PerformLayout()
        Me.Tcl_Dados_Tpg_Eq_Medidor.ResumeLayout(False)
        Me.Tcl_Eq_Medidor.ResumeLayout(False)
        Me.Tcl_Eq_Medidor_Tpg_Dados.ResumeLayout(False)
        Me.Tcl_Eq_Medidor_Tpg_Dados.PerformLayout()
        Me.Tcl_Eq_Medidor_Tpg_Laudo_Almoxarifado.ResumeLayout(False)
        Me.Gbx_Eq_Medidor_Laudo_Almox.ResumeLayout(False)
        Me.Gbx_Eq_Medidor_Laudo_Almox.PerformLayout()
        CType(Me.Dwg_Laudo_Det_Almox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Eq_Medidor_Tpg_Saida_Almoxarifado.ResumeLayout(False)
        Me.Gbx_Eq_Medidor_Saida_Almox.ResumeLayout(False)
        Me.Gbx_Eq_Medidor_Saida_Almox.PerformLayout()
        CType(Me.Dwg_Saida_Det_Almox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Validacao.ResumeLayout(False)
        Me.Tlp_Validacao.ResumeLayout(False)
        Me.Tlp_Validacao_Requisicao.ResumeLayout(False)
        Me.Tlp_Validacao_Requisicao.PerformLayout()
        CType(Me.Dwg_Valida_Total_Instalar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tlp_Validacao_Laudo.ResumeLayout(False)
        Me.Tlp_Validacao_Laudo.PerformLayout()
        CType(Me.Dwg_Valida_Total_Retirar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
