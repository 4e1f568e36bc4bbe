Partial Class Frm_Movimento_Segmento_Media_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.Name = "Lbl_Vl_Fator_Conversao_Neutro_New"
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.TabIndex = 47
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.Text = "FCN:"
        Me.Lbl_Vl_Fator_Conversao_Neutro_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_Fator_Conversao_Fase_New
        '
        Me.Lbl_Vl_Fator_Conversao_Fase_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Vl_Fator_Conversao_Fase_New.AutoSize = True
        Me.Lbl_Vl_Fator_Conversao_Fase_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Fator_Conversao_Fase_New.Location = New System.Drawing.Point(815, 164)
        Me.Lbl_Vl_Fator_Conversao_Fase_New.Name = "Lbl_Vl_Fator_Conversao_Fase_New"
        Me.Lbl_Vl_Fator_Conversao_Fase_New.Size = New System.Drawing.Size(30, 15)
        Me.Lbl_Vl_Fator_Conversao_Fase_New.TabIndex = 42
        Me.Lbl_Vl_Fator_Conversao_Fase_New.Text = "FCF:"
        Me.Lbl_Vl_Fator_Conversao_Fase_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Tipo_Pnt_Causas
        '
        Me.Gbx_Tipo_Pnt_Causas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Chk_Desativa)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Reg_Ult_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Reg_Pri_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Reg_Prox_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Reg_Ant_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Cadastro_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Txt_Sg_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Lbl_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Txt_Ds_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Btn_Localiza_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Controls.Add(Me.Txt_Id_Tipo_Pnt_Causas)
        Me.Gbx_Tipo_Pnt_Causas.Location = New System.Drawing.Point(6, 138)
        Me.Gbx_Tipo_Pnt_Causas.MinimumSize = New System.Drawing.Size(912, 44)
        Me.Gbx_Tipo_Pnt_Causas.Name = "Gbx_Tipo_Pnt_Causas"
        Me.Gbx_Tipo_Pnt_Causas.Size = New System.Drawing.Size(912, 44)
        Me.Gbx_Tipo_Pnt_Causas.TabIndex = 3
        Me.Gbx_Tipo_Pnt_Causas.TabStop = False
        Me.Gbx_Tipo_Pnt_Causas.Text = "Motivo - Causas"
        '
        'Chk_Desativa
        '
        Me.Chk_Desativa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Desativa.AutoSize = True
        Me.Chk_Desativa.Location = New System.Drawing.Point(836, 18)
        Me.Chk_Desativa.Name = "Chk_Desativa"
        Me.Chk_Desativa.Size = New System.Drawing.Size(70, 19)
        Me.Chk_Desativa.TabIndex = 10
        Me.Chk_Desativa.TabStop = False
        Me.Chk_Desativa.Text = "Desativa"
        Me.Chk_Desativa.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Pnt_Causas
        '
        Me.Txt_Sg_Tipo_Pnt_Causas.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Pnt_Causas.Location = New System.Drawing.Point(344, 16)
        Me.Txt_Sg_Tipo_Pnt_Causas.MaxLength = 3
        Me.Txt_Sg_Tipo_Pnt_Causas.Name = "Txt_Sg_Tipo_Pnt_Causas"
        Me.Txt_Sg_Tipo_Pnt_Causas.ReadOnly = True
        Me.Txt_Sg_Tipo_Pnt_Causas.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Pnt_Causas.TabIndex = 8
        Me.Txt_Sg_Tipo_Pnt_Causas.TabStop = False
        Me.Txt_Sg_Tipo_Pnt_Causas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Pnt_Causas
        '
        Me.Lbl_Tipo_Pnt_Causas.AutoSize = True
        Me.Lbl_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Pnt_Causas.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Tipo_Pnt_Causas.Name = "Lbl_Tipo_Pnt_Causas"
        Me.Lbl_Tipo_Pnt_Causas.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Pnt_Causas.TabIndex = 0
        Me.Lbl_Tipo_Pnt_Causas.Text = "Tipo:"
        Me.Lbl_Tipo_Pnt_Causas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Pnt_Causas
        '
        Me.Txt_Ds_Tipo_Pnt_Causas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Pnt_Causas.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Pnt_Causas.Location = New System.Drawing.Point(381, 16)
        Me.Txt_Ds_Tipo_Pnt_Causas.MaxLength = 255
        Me.Txt_Ds_Tipo_Pnt_Causas.Name = "Txt_Ds_Tipo_Pnt_Causas"
        Me.Txt_Ds_Tipo_Pnt_Causas.ReadOnly = True
        Me.Txt_Ds_Tipo_Pnt_Causas.Size = New System.Drawing.Size(449, 23)
        Me.Txt_Ds_Tipo_Pnt_Causas.TabIndex = 9
        Me.Txt_Ds_Tipo_Pnt_Causas.TabStop = False
        '
        'Txt_Id_Tipo_Pnt_Causas
        '
        Me.Txt_Id_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Pnt_Causas.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Tipo_Pnt_Causas.MaxLength = 20
        Me.Txt_Id_Tipo_Pnt_Causas.Name = "Txt_Id_Tipo_Pnt_Causas"
        Me.Txt_Id_Tipo_Pnt_Causas.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Pnt_Causas.TabIndex = 1
        Me.Txt_Id_Tipo_Pnt_Causas.Text = "0"
        Me.Txt_Id_Tipo_Pnt_Causas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Os_Comercial
        '
        Me.Gbx_Os_Comercial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Status_Sub_Os_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Status_Os_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Lbl_Sequencia_Os)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Class_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Sequencia_Os)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Id_Sub_Os_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Id_Os_Comercial)
        Me.Gbx_Os_Comercial.Location = New System.Drawing.Point(6, 50)
        Me.Gbx_Os_Comercial.MinimumSize = New System.Drawing.Size(912, 44)
        Me.Gbx_Os_Comercial.Name = "Gbx_Os_Comercial"
        Me.Gbx_Os_Comercial.Size = New System.Drawing.Size(912, 44)
        Me.Gbx_Os_Comercial.TabIndex = 1
        Me.Gbx_Os_Comercial.TabStop = False
        Me.Gbx_Os_Comercial.Text = "O.S. - Comercial"
        '
        'Txt_Id_Os_Comercial
        '
        Me.Txt_Id_Os_Comercial.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Os_Comercial.Location = New System.Drawing.Point(205, 16)
        Me.Txt_Id_Os_Comercial.MaxLength = 20
        Me.Txt_Id_Os_Comercial.Name = "Txt_Id_Os_Comercial"
        Me.Txt_Id_Os_Comercial.ReadOnly = True
        Me.Txt_Id_Os_Comercial.Size = New System.Drawing.Size(95, 23)
        Me.Txt_Id_Os_Comercial.TabIndex = 2
        Me.Txt_Id_Os_Comercial.TabStop = False
        Me.Txt_Id_Os_Comercial.Text = "0"
        Me.Txt_Id_Os_Comercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Txt_Status_Os_Comercial.Location = New System.Drawing.Point(711, 16)
        Me.Txt_Status_Os_Comercial.MaxLength = 255
        Me.Txt_Status_Os_Comercial.Name = "Txt_Status_Os_Comercial"
        Me.Txt_Status_Os_Comercial.ReadOnly = True
        Me.Txt_Status_Os_Comercial.Size = New System.Drawing.Size(97, 23)
        Me.Txt_Status_Os_Comercial.TabIndex = 5
        Me.Txt_Status_Os_Comercial.TabStop = False
        '
        'Frm_Movimento_Segmento_Media_Tensao_Dmv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(954, 671)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(970, 710)
        Me.Name = "Frm_Movimento_Segmento_Media_Tensao_Dmv"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Movimento Segmento de Média Tensão"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Tcl_Dados_Tpg_Validacao.ResumeLayout(False)
        Me.Tlp_Validacao.ResumeLayout(False)
        Me.Tlp_Validacao_Requisicao.ResumeLayout(False)
        Me.Tlp_Validacao_Requisicao.PerformLayout()
        CType(Me.Dwg_Valida_Total_Instalar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tlp_Validacao_Laudo.ResumeLayout(False)
        Me.Tlp_Validacao_Laudo.PerformLayout()
        CType(Me.Dwg_Valida_Total_Retirar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Almoxarifado.ResumeLayout(False)
        Me.Tlp_Almoxarifado.ResumeLayout(False)
        Me.Pnl_Saida_Almox.ResumeLayout(False)
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv.ResumeLayout(False)
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv_Action.ResumeLayout(False)
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv_Action.PerformLayout()
        CType(Me.Dwg_Segmento_Media_Tensao_Saida_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_Saida_Almox_Total.ResumeLayout(False)
        Me.Pnl_Saida_Almox_Total.PerformLayout()
        Me.Pnl_Saida_Almox_Dados.ResumeLayout(False)
        Me.Pnl_Saida_Almox_Dados.PerformLayout()
        Me.Pnl_Laudo_Almox.ResumeLayout(False)
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv.ResumeLayout(False)
        CType(Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action.ResumeLayout(False)
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action.PerformLayout()
        Me.Pnl_Laudo_Almox_Dados.ResumeLayout(False)
        Me.Pnl_Laudo_Almox_Dados.PerformLayout()
        Me.Pnl_Laudo_Almox_Total.ResumeLayout(False)
        Me.Pnl_Laudo_Almox_Total.PerformLayout()
        Me.Tcl_Dados_Tpg_Laudo.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Laudo.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Segmento_Media_Tensao_Retirar.ResumeLayout(False)
        Me.Gbx_Segmento_Media_Tensao_Retirar.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Tlp_Segmento_Media_Tensao_Instalar.ResumeLayout(False)
        Me.Tlp_Segmento_Media_Tensao_Instalar_Action.ResumeLayout(False)
        Me.Tlp_Segmento_Media_Tensao_Instalar_Action.PerformLayout()
        CType(Me.Dwg_Segmento_Media_Tensao_Instalar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tlp_Segmento_Media_Tensao_Retirar.ResumeLayout(False)
        Me.Tlp_Segmento_Media_Tensao_Retirar_Action.ResumeLayout(False)
        Me.Tlp_Segmento_Media_Tensao_Retirar_Action.PerformLayout()
        CType(Me.Dwg_Segmento_Media_Tensao_Retirar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gbx_Tipo_Pnt_Movimento.ResumeLayout(False)
        Me.Gbx_Tipo_Pnt_Movimento.PerformLayout()
        Me.Gbx_Pat.ResumeLayout(False)
        Me.Gbx_Pat.PerformLayout()
        Me.Gbx_Tipo_Pnt_Mov_Clas.ResumeLayout(False)
        Me.Gbx_Tipo_Pnt_Mov_Clas.PerformLayout()
        Me.Gbx_Segmento_Media_Tensao_Instalar.ResumeLayout(False)
        Me.Gbx_Segmento_Media_Tensao_Instalar.PerformLayout()
        Me.Gbx_Tipo_Pnt_Causas.ResumeLayout(False)
        Me.Gbx_Tipo_Pnt_Causas.PerformLayout()
        Me.Gbx_Os_Comercial.ResumeLayout(False)
        Me.Gbx_Os_Comercial.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
