Partial Class Frm_Movimento_Eq_Transformador_Dmv
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Txt_Tipo_Ordem_Laudo_Almox
        '
        Me.Txt_Tipo_Ordem_Laudo_Almox.Size = New System.Drawing.Size(204, 23)
        Me.Txt_Tipo_Ordem_Laudo_Almox.TabIndex = 9
        Me.Txt_Tipo_Ordem_Laudo_Almox.TabStop = False
        '
        'Txt_Ordem_Laudo_Almox
        '
        Me.Txt_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ordem_Laudo_Almox.Location = New System.Drawing.Point(315, 16)
        Me.Txt_Ordem_Laudo_Almox.MaxLength = 255
        Me.Txt_Ordem_Laudo_Almox.Name = "Txt_Ordem_Laudo_Almox"
        Me.Txt_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Ordem_Laudo_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Ordem_Laudo_Almox.TabIndex = 5
        Me.Txt_Ordem_Laudo_Almox.TabStop = False
        '
        'Txt_Data_Apontamento_Laudo_Almox
        '
        Me.Txt_Data_Apontamento_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Data_Apontamento_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Data_Apontamento_Laudo_Almox.Location = New System.Drawing.Point(184, 16)
        Me.Txt_Data_Apontamento_Laudo_Almox.MaxLength = 255
        Me.Txt_Data_Apontamento_Laudo_Almox.Name = "Txt_Data_Apontamento_Laudo_Almox"
        Me.Txt_Data_Apontamento_Laudo_Almox.ReadOnly = True
        Me.Txt_Data_Apontamento_Laudo_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Data_Apontamento_Laudo_Almox.TabIndex = 3
        Me.Txt_Data_Apontamento_Laudo_Almox.TabStop = False
        Me.Txt_Data_Apontamento_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Data_Apontamento_Laudo_Almox
        '
        Me.Lbl_Data_Apontamento_Laudo_Almox.AutoSize = True
        Me.Lbl_Data_Apontamento_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Apontamento_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Apontamento_Laudo_Almox.Location = New System.Drawing.Point(132, 20)
        Me.Lbl_Data_Apontamento_Laudo_Almox.Name = "Lbl_Data_Apontamento_Laudo_Almox"
        Me.Lbl_Data_Apontamento_Laudo_Almox.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Data_Apontamento_Laudo_Almox.TabIndex = 2
        Me.Lbl_Data_Apontamento_Laudo_Almox.Text = "Apont.:"
        Me.Lbl_Data_Apontamento_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Data_Laudo_Almox
        '
        Me.Txt_Data_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Data_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Data_Laudo_Almox.Location = New System.Drawing.Point(54, 16)
        Me.Txt_Data_Laudo_Almox.MaxLength = 255
        Me.Txt_Data_Laudo_Almox.Name = "Txt_Data_Laudo_Almox"
        Me.Txt_Data_Laudo_Almox.ReadOnly = True
        Me.Txt_Data_Laudo_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Data_Laudo_Almox.TabIndex = 1
        Me.Txt_Data_Laudo_Almox.TabStop = False
        Me.Txt_Data_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Data_Laudo_Almox
        '
        Me.Lbl_Data_Laudo_Almox.AutoSize = True
        Me.Lbl_Data_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Laudo_Almox.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Data_Laudo_Almox.Name = "Lbl_Data_Laudo_Almox"
        Me.Lbl_Data_Laudo_Almox.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Data_Laudo_Almox.TabIndex = 0
        Me.Lbl_Data_Laudo_Almox.Text = "Laudo:"
        Me.Lbl_Data_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Eq_Transformador_Old
        '
        Me.Gbx_Eq_Transformador_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Eq_Transformador_Old.Controls.Add(Me.Txt_Sg_Tipo_Fases_Polos_Old)
        Me.Gbx_Eq_Transformador_Old.Controls.Add(Me.Lbl_Tipo_Fases_Polos_Old)
        Me.Gbx_Eq_Transformador_Old.Controls.Add(Me.Txt_Ds_Tipo_Fases_Polos_Old)
        Me.Gbx_Eq_Transformador_Old.Controls.Add(Me.Txt_Id_Tipo_Fases_Polos_Old)
        Me.Gbx_Eq_Transformador_Old.Controls.Add(Me.Txt_Sg_Tipo_Transformador_Old)
        Me.Gbx_Eq_Transformador_Old.Controls.Add(Me.Lbl_Tipo_Transformador_Old)
        Me.Gbx_Eq_Transformador_Old.Controls.Add(Me.Txt_Ds_Tipo_Transformador_Old)
        Me.Gbx_Eq_Transformador_Old.Controls.Add(Me.Txt_Id_Tipo_Transformador_Old)
        Me.Gbx_Eq_Transformador_Old.Controls.Add(Me.Lbl_Material_Almox_Old)
        Me.Gbx_Eq_Transformador_Old.Controls.Add(Me.Txt_Ds_Material_Almox_Old)
        Me.Gbx_Eq_Transformador_Old.Controls.Add(Me.Txt_Id_Material_Almox_Old)
        Me.Gbx_Eq_Transformador_Old.Controls.Add(Me.Txt_Vl_Tipo_Potencia_Aparente_Old)
        Me.Gbx_Eq_Transformador_Old.Controls.Add(Me.Lbl_Tipo_Potencia_Aparente_Old)
        Me.Gbx_Eq_Transformador_Old.Controls.Add(Me.Txt_Ds_Tipo_Potencia_Aparente_Old)
        Me.Gbx_Eq_Transformador_Old.Controls.Add(Me.Txt_Id_Tipo_Potencia_Aparente_Old)
        Me.Gbx_Eq_Transformador_Old.Location = New System.Drawing.Point(6, 6)
        Me.Gbx_Eq_Transformador_Old.MinimumSize = New System.Drawing.Size(928, 110)
        Me.Gbx_Eq_Transformador_Old.Name = "Gbx_Eq_Transformador_Old"
        Me.Gbx_Eq_Transformador_Old.Size = New System.Drawing.Size(928, 110)
        Me.Gbx_Eq_Transformador_Old.TabIndex = 0
        Me.Gbx_Eq_Transformador_Old.TabStop = False
        Me.Gbx_Eq_Transformador_Old.Text = "Equipamento Transformador - Retirar"
        '
        'Tcl_Dados_Tpg_Validacao
        '
        Me.Tcl_Dados_Tpg_Validacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Validacao.Controls.Add(Me.Tlp_Validacao)
        Me.Tcl_Dados_Tpg_Validacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Validacao.Name = "Tcl_Dados_Tpg_Validacao"
        Me.Tcl_Dados_Tpg_Validacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Validacao.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Validacao.TabIndex = 2
        Me.Tcl_Dados_Tpg_Validacao.Text = "Validação"
        '
        'Tlp_Validacao
        '
        Me.Tlp_Validacao.ColumnCount = 1
        Me.Tlp_Validacao.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Validacao.Controls.Add(Me.Txt_Analise_Requisicao, 0, 1)
        Me.Tlp_Validacao.Controls.Add(Me.Txt_Analise_Laudo, 0, 0)
        Me.Tlp_Validacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Validacao.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Validacao.Name = "Tlp_Validacao"
        Me.Tlp_Validacao.RowCount = 2
        Me.Tlp_Validacao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao.Size = New System.Drawing.Size(934, 555)
        Me.Tlp_Validacao.TabIndex = 0
        '
        'Txt_Analise_Requisicao
        '
        Me.Txt_Analise_Requisicao.AcceptsReturn = True
        Me.Txt_Analise_Requisicao.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Requisicao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Requisicao.Location = New System.Drawing.Point(3, 280)
        Me.Txt_Analise_Requisicao.Multiline = True
        Me.Txt_Analise_Requisicao.Name = "Txt_Analise_Requisicao"
        Me.Txt_Analise_Requisicao.ReadOnly = True
        Me.Txt_Analise_Requisicao.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Analise_Requisicao.Size = New System.Drawing.Size(928, 272)
        Me.Txt_Analise_Requisicao.TabIndex = 1
        Me.Txt_Analise_Requisicao.TabStop = False
        '
        'Txt_Analise_Laudo
        '
        Me.Txt_Analise_Laudo.AcceptsReturn = True
        Me.Txt_Analise_Laudo.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Laudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Laudo.Location = New System.Drawing.Point(3, 3)
        Me.Txt_Analise_Laudo.Multiline = True
        Me.Txt_Analise_Laudo.Name = "Txt_Analise_Laudo"
        Me.Txt_Analise_Laudo.ReadOnly = True
        Me.Txt_Analise_Laudo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Analise_Laudo.Size = New System.Drawing.Size(928, 271)
        Me.Txt_Analise_Laudo.TabIndex = 0
        Me.Txt_Analise_Laudo.TabStop = False
        '
        'Tcl_Dados_Tpg_Laudo
        '
        Me.Tcl_Dados_Tpg_Laudo.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Laudo.Controls.Add(Me.Gbx_Laudo)
        Me.Tcl_Dados_Tpg_Laudo.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Laudo.Name = "Tcl_Dados_Tpg_Laudo"
        Me.Tcl_Dados_Tpg_Laudo.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.Tcl_Dados_Tpg_Laudo.Size = New System.Drawing.Size(940, 561)
        Me.Tcl_Dados_Tpg_Laudo.TabIndex = 3
        Me.Tcl_Dados_Tpg_Laudo.Text = "Laudo Técnico"
        '
        'Gbx_Laudo
        '
        Me.Gbx_Laudo.Controls.Add(Me.Txt_Parecer)
        Me.Gbx_Laudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Gbx_Laudo.Location = New System.Drawing.Point(6, 3)
        Me.Gbx_Laudo.Name = "Gbx_Laudo"
        Me.Gbx_Laudo.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.Gbx_Laudo.Size = New System.Drawing.Size(928, 555)
        Me.Gbx_Laudo.TabIndex = 0
        Me.Gbx_Laudo.TabStop = False
        Me.Gbx_Laudo.Text = "Parecer Técnico"
        '
        'Txt_Parecer
        '
        Me.Txt_Parecer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Parecer.Location = New System.Drawing.Point(6, 19)
        Me.Txt_Parecer.MaxLength = 255
        Me.Txt_Parecer.Multiline = True
        Me.Txt_Parecer.Name = "Txt_Parecer"
        Me.Txt_Parecer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Parecer.Size = New System.Drawing.Size(916, 533)
        Me.Txt_Parecer.TabIndex = 0
        '
        'Pnl_Margin
        '
        Me.Pnl_Margin.Controls.Add(Me.Tcl_Dados)
        Me.Pnl_Margin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Margin.Location = New System.Drawing.Point(0, 54)
        Me.Pnl_Margin.Name = "Pnl_Margin"
        Me.Pnl_Margin.Padding = New System.Windows.Forms.Padding(3)
        Me.Pnl_Margin.Size = New System.Drawing.Size(954, 595)
        Me.Pnl_Margin.TabIndex = 1
        '
        'Txt_Status_Sub_Os_Comercial
        '
        Me.Txt_Status_Sub_Os_Comercial.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Status_Sub_Os_Comercial.Location = New System.Drawing.Point(809, 16)
        Me.Txt_Status_Sub_Os_Comercial.MaxLength = 255
        Me.Txt_Status_Sub_Os_Comercial.Name = "Txt_Status_Sub_Os_Comercial"
        Me.Txt_Status_Sub_Os_Comercial.ReadOnly = True
        Me.Txt_Status_Sub_Os_Comercial.Size = New System.Drawing.Size(97, 23)
        Me.Txt_Status_Sub_Os_Comercial.TabIndex = 6
        Me.Txt_Status_Sub_Os_Comercial.TabStop = False
        '
        'Txt_Status_Os_Comercial
        '
        Me.Txt_Status_Os_Comercial.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Status_Os_Comercial.Location = New System.Drawing.Point(712, 16)
        Me.Txt_Status_Os_Comercial.MaxLength = 255
        Me.Txt_Status_Os_Comercial.Name = "Txt_Status_Os_Comercial"
        Me.Txt_Status_Os_Comercial.ReadOnly = True
        Me.Txt_Status_Os_Comercial.Size = New System.Drawing.Size(98, 23)
        Me.Txt_Status_Os_Comercial.TabIndex = 5
        Me.Txt_Status_Os_Comercial.TabStop = False
        '
        'Frm_Movimento_Eq_Transformador_Dmv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(954, 671)
        Me.Controls.Add(Me.Pnl_Margin)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(953, 707)
        Me.Name = "Frm_Movimento_Eq_Transformador_Dmv"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Movimento Eq. Transformador"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Eq_Transformador_Retirar.ResumeLayout(False)
        Me.Gbx_Eq_Transformador_Retirar.PerformLayout()
        Me.Gbx_Eq_Transformador_Instalar.ResumeLayout(False)
        Me.Gbx_Eq_Transformador_Instalar.PerformLayout()
        Me.Gbx_Un_Transformador.ResumeLayout(False)
        Me.Gbx_Un_Transformador.PerformLayout()
        Me.Gbx_Tipo_Pnt_Mov_Clas.ResumeLayout(False)
        Me.Gbx_Tipo_Pnt_Mov_Clas.PerformLayout()
        Me.Gbx_Os_Comercial.ResumeLayout(False)
        Me.Gbx_Os_Comercial.PerformLayout()
        Me.Gbx_Pat.ResumeLayout(False)
        Me.Gbx_Pat.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Gbx_Tipo_Pnt_Movimento.ResumeLayout(False)
        Me.Gbx_Tipo_Pnt_Movimento.PerformLayout()
        Me.Gbx_Tipo_Pnt_Causas.ResumeLayout(False)
        Me.Gbx_Tipo_Pnt_Causas.PerformLayout()
        Me.Tcl_Dados_Tpg_Almoxarifado.ResumeLayout(False)
        Me.Gbx_Saida_Almox.ResumeLayout(False)
        Me.Gbx_Saida_Almox.PerformLayout()
        CType(Me.Dwg_Saida_Det_Almox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gbx_Eq_Transformador_New.ResumeLayout(False)
        Me.Gbx_Eq_Transformador_New.PerformLayout()
        Me.Gbx_Laudo_Almox.ResumeLayout(False)
        Me.Gbx_Laudo_Almox.PerformLayout()
        CType(Me.Dwg_Laudo_Det_Almox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gbx_Eq_Transformador_Old.ResumeLayout(False)
        Me.Gbx_Eq_Transformador_Old.PerformLayout()
        Me.Tcl_Dados_Tpg_Validacao.ResumeLayout(False)
        Me.Tlp_Validacao.ResumeLayout(False)
        Me.Tlp_Validacao.PerformLayout()
        Me.Tcl_Dados_Tpg_Laudo.ResumeLayout(False)
        Me.Gbx_Laudo.ResumeLayout(False)
        Me.Gbx_Laudo.PerformLayout()
        Me.Pnl_Margin.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
