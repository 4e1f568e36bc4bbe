Partial Class Frm_Movimento_Ramal_Ligacao_Dmv
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'Btn_Adiciona_Ramal_Ligacao_Saida_Dmv
        '
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Name = "Btn_Adiciona_Ramal_Ligacao_Saida_Dmv"
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Size = New System.Drawing.Size(41, 49)
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.TabIndex = 0
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv, "Adicionar")
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Remove_Ramal_Ligacao_Saida_Dmv
        '
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.AutoSize = True
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.Image = My.Resources.Resources.remove
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.Location = New System.Drawing.Point(0, 49)
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.Name = "Btn_Remove_Ramal_Ligacao_Saida_Dmv"
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.Size = New System.Drawing.Size(41, 50)
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.TabIndex = 1
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv, "Adicionar")
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Outra_Saida
        '
        Me.Btn_Localiza_Outra_Saida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Outra_Saida.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Localiza_Outra_Saida.Image = My.Resources.Resources._22
        Me.Btn_Localiza_Outra_Saida.Location = New System.Drawing.Point(185, 3)
        Me.Btn_Localiza_Outra_Saida.Name = "Btn_Localiza_Outra_Saida"
        Me.Btn_Localiza_Outra_Saida.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Outra_Saida.TabIndex = 2
        Me.Btn_Localiza_Outra_Saida.UseVisualStyleBackColor = True
        '
        'Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv
        '
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.AutoSize = True
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Image = My.Resources.Resources.add
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Name = "Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv"
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Size = New System.Drawing.Size(41, 49)
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.TabIndex = 0
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv, "Adicionar")
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Remove_Ramal_Ligacao_Laudo_Dmv
        '
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.AutoSize = True
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Image = My.Resources.Resources.remove
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Location = New System.Drawing.Point(0, 49)
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Name = "Btn_Remove_Ramal_Ligacao_Laudo_Dmv"
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Size = New System.Drawing.Size(41, 50)
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.TabIndex = 1
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv, "Adicionar")
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Laudo_Almox
        '
        Me.Btn_Localiza_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Laudo_Almox.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Laudo_Almox.Location = New System.Drawing.Point(209, 3)
        Me.Btn_Localiza_Laudo_Almox.Name = "Btn_Localiza_Laudo_Almox"
        Me.Btn_Localiza_Laudo_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Laudo_Almox.TabIndex = 3
        Me.Btn_Localiza_Laudo_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Laudo_Almox, "Localiza")
        Me.Btn_Localiza_Laudo_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Outro_Laudo
        '
        Me.Btn_Localiza_Outro_Laudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Outro_Laudo.Image = My.Resources.Resources._22
        Me.Btn_Localiza_Outro_Laudo.Location = New System.Drawing.Point(185, 3)
        Me.Btn_Localiza_Outro_Laudo.Name = "Btn_Localiza_Outro_Laudo"
        Me.Btn_Localiza_Outro_Laudo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Outro_Laudo.TabIndex = 2
        Me.Btn_Localiza_Outro_Laudo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Outro_Laudo, "Localiza Outro Laudo")
        Me.Btn_Localiza_Outro_Laudo.UseVisualStyleBackColor = True
        '
        'Tsp_Barra_Opcoes_Tsb_Salvar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Image = My.Resources.Resources.accept
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Name = "Tsp_Barra_Opcoes_Tsb_Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Size = New System.Drawing.Size(42, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text = "&Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Imprimir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Image = My.Resources.Resources.Impressora32x32
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Name = "Tsp_Barra_Opcoes_Tsb_Imprimir"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Text = "&Imprimir"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Fechar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Image = My.Resources.Resources.home
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Name = "Tsp_Barra_Opcoes_Tsb_Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Text = "&Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Frm_Movimento_Ramal_Ligacao_Dmv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(956, 668)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(972, 707)
        Me.Name = "Frm_Movimento_Ramal_Ligacao_Dmv"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Movimento do Ramal de Ligação"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Os_Comercial.ResumeLayout(False)
        Me.Gbx_Os_Comercial.PerformLayout()
        Me.Gbx_Tipo_Motivo_Movimento.ResumeLayout(False)
        Me.Gbx_Tipo_Motivo_Movimento.PerformLayout()
        Me.Gbx_Un_Consumidor.ResumeLayout(False)
        Me.Gbx_Un_Consumidor.PerformLayout()
        Me.Gbx_Ramal_Ligacao_Instalar.ResumeLayout(False)
        Me.Gbx_Ramal_Ligacao_Instalar.PerformLayout()
        Me.Gbx_Ramal_Ligacao_Retirar.ResumeLayout(False)
        Me.Gbx_Ramal_Ligacao_Retirar.PerformLayout()
        Me.Gbx_Pat.ResumeLayout(False)
        Me.Gbx_Pat.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Almoxarifado.ResumeLayout(False)
        Me.Tlp_Almoxarifado.ResumeLayout(False)
        Me.Pnl_Saida_Almox.ResumeLayout(False)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.ResumeLayout(False)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.ResumeLayout(False)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.PerformLayout()
        CType(Me.Dwg_Ramal_Ligacao_Saida_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_Saida_Almox_Total.ResumeLayout(False)
        Me.Pnl_Saida_Almox_Total.PerformLayout()
        Me.Pnl_Saida_Almox_Dados.ResumeLayout(False)
        Me.Pnl_Saida_Almox_Dados.PerformLayout()
        Me.Pnl_Laudo_Almox.ResumeLayout(False)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.ResumeLayout(False)
        CType(Me.Dwg_Ramal_Ligacao_Laudo_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.ResumeLayout(False)
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.PerformLayout()
        Me.Pnl_Laudo_Almox_Dados.ResumeLayout(False)
        Me.Pnl_Laudo_Almox_Dados.PerformLayout()
        Me.Pnl_Laudo_Almox_Total.ResumeLayout(False)
        Me.Pnl_Laudo_Almox_Total.PerformLayout()
        Me.Tcl_Dados_Tpg_Validacao.ResumeLayout(False)
        Me.Tlp_Validacao.ResumeLayout(False)
        Me.Tlp_Validacao_Requisicao.ResumeLayout(False)
        Me.Tlp_Validacao_Requisicao.PerformLayout()
        CType(Me.Dwg_Valida_Total_Instalar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tlp_Validacao_Laudo.ResumeLayout(False)
        Me.Tlp_Validacao_Laudo.PerformLayout()
        CType(Me.Dwg_Valida_Total_Retirar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Laudo.ResumeLayout(False)
        Me.Gbx_Laudo.ResumeLayout(False)
        Me.Gbx_Laudo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
