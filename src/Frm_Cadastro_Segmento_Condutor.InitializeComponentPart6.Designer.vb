Partial Class Frm_Cadastro_Segmento_Condutor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.Txt_Cm_Fase.ReadOnly = True
        Me.Txt_Cm_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Cm_Fase.TabIndex = 6
        Me.Txt_Cm_Fase.TabStop = False
        Me.Txt_Cm_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Cm_Fase.AutoSize = True
        Me.Lbl_Cm_Fase.Location = New System.Drawing.Point(9, 58)
        Me.Lbl_Cm_Fase.Name = "Lbl_Cm_Fase"
        Me.Lbl_Cm_Fase.Size = New System.Drawing.Size(29, 15)
        Me.Lbl_Cm_Fase.TabIndex = 5
        Me.Lbl_Cm_Fase.Text = "CM:"
        Me.Txt_Ds_A6_Fase.Location = New System.Drawing.Point(86, 204)
        Me.Txt_Ds_A6_Fase.MaxLength = 255
        Me.Txt_Ds_A6_Fase.Name = "Txt_Ds_A6_Fase"
        Me.Txt_Ds_A6_Fase.ReadOnly = True
        Me.Txt_Ds_A6_Fase.Size = New System.Drawing.Size(381, 23)
        Me.Txt_Ds_A6_Fase.TabIndex = 25
        Me.Txt_Ds_A6_Fase.TabStop = False
        Me.Txt_A6_Fase.Location = New System.Drawing.Point(38, 204)
        Me.Txt_A6_Fase.MaxLength = 2
        Me.Txt_A6_Fase.Name = "Txt_A6_Fase"
        Me.Txt_A6_Fase.ReadOnly = True
        Me.Txt_A6_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A6_Fase.TabIndex = 24
        Me.Txt_A6_Fase.TabStop = False
        Me.Txt_A6_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_A6_Fase.AutoSize = True
        Me.Lbl_A6_Fase.Location = New System.Drawing.Point(14, 208)
        Me.Lbl_A6_Fase.Name = "Lbl_A6_Fase"
        Me.Lbl_A6_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A6_Fase.TabIndex = 23
        Me.Lbl_A6_Fase.Text = "A6:"
        Me.Txt_Ds_A5_Fase.Location = New System.Drawing.Point(86, 179)
        Me.Txt_Ds_A5_Fase.MaxLength = 255
        Me.Txt_Ds_A5_Fase.Name = "Txt_Ds_A5_Fase"
        Me.Txt_Ds_A5_Fase.ReadOnly = True
        Me.Txt_Ds_A5_Fase.Size = New System.Drawing.Size(381, 23)
        Me.Txt_Ds_A5_Fase.TabIndex = 22
        Me.Txt_Ds_A5_Fase.TabStop = False
        Me.Txt_A5_Fase.Location = New System.Drawing.Point(38, 179)
        Me.Txt_A5_Fase.MaxLength = 2
        Me.Txt_A5_Fase.Name = "Txt_A5_Fase"
        Me.Txt_A5_Fase.ReadOnly = True
        Me.Txt_A5_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A5_Fase.TabIndex = 21
        Me.Txt_A5_Fase.TabStop = False
        Me.Txt_A5_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_A5_Fase.AutoSize = True
        Me.Lbl_A5_Fase.Location = New System.Drawing.Point(14, 183)
        Me.Lbl_A5_Fase.Name = "Lbl_A5_Fase"
        Me.Lbl_A5_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A5_Fase.TabIndex = 20
        Me.Lbl_A5_Fase.Text = "A5:"
        Me.Txt_Ds_A4_Fase.Location = New System.Drawing.Point(86, 154)
        Me.Txt_Ds_A4_Fase.MaxLength = 255
        Me.Txt_Ds_A4_Fase.Name = "Txt_Ds_A4_Fase"
        Me.Txt_Ds_A4_Fase.ReadOnly = True
        Me.Txt_Ds_A4_Fase.Size = New System.Drawing.Size(381, 23)
        Me.Txt_Ds_A4_Fase.TabIndex = 19
        Me.Txt_Ds_A4_Fase.TabStop = False
        Me.Txt_A4_Fase.Location = New System.Drawing.Point(38, 154)
        Me.Txt_A4_Fase.MaxLength = 2
        Me.Txt_A4_Fase.Name = "Txt_A4_Fase"
        Me.Txt_A4_Fase.ReadOnly = True
        Me.Txt_A4_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A4_Fase.TabIndex = 18
        Me.Txt_A4_Fase.TabStop = False
        Me.Txt_A4_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_A4_Fase.AutoSize = True
        Me.Lbl_A4_Fase.Location = New System.Drawing.Point(14, 158)
        Me.Lbl_A4_Fase.Name = "Lbl_A4_Fase"
        Me.Lbl_A4_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A4_Fase.TabIndex = 17
        Me.Lbl_A4_Fase.Text = "A4:"
        Me.Txt_Ds_A3_Fase.Location = New System.Drawing.Point(86, 129)
        Me.Txt_Ds_A3_Fase.MaxLength = 255
        Me.Txt_Ds_A3_Fase.Name = "Txt_Ds_A3_Fase"
        Me.Txt_Ds_A3_Fase.ReadOnly = True
        Me.Txt_Ds_A3_Fase.Size = New System.Drawing.Size(381, 23)
        Me.Txt_Ds_A3_Fase.TabIndex = 16
        Me.Txt_Ds_A3_Fase.TabStop = False
        Me.Txt_A3_Fase.Location = New System.Drawing.Point(38, 129)
        Me.Txt_A3_Fase.MaxLength = 2
        Me.Txt_A3_Fase.Name = "Txt_A3_Fase"
        Me.Txt_A3_Fase.ReadOnly = True
        Me.Txt_A3_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A3_Fase.TabIndex = 15
        Me.Txt_A3_Fase.TabStop = False
        Me.Txt_A3_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_A3_Fase.AutoSize = True
        Me.Lbl_A3_Fase.Location = New System.Drawing.Point(14, 133)
        Me.Lbl_A3_Fase.Name = "Lbl_A3_Fase"
        Me.Lbl_A3_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A3_Fase.TabIndex = 14
        Me.Lbl_A3_Fase.Text = "A3:"
        Me.Txt_Ds_A2_Fase.Location = New System.Drawing.Point(86, 104)
        Me.Txt_Ds_A2_Fase.MaxLength = 255
        Me.Txt_Ds_A2_Fase.Name = "Txt_Ds_A2_Fase"
        Me.Txt_Ds_A2_Fase.ReadOnly = True
        Me.Txt_Ds_A2_Fase.Size = New System.Drawing.Size(381, 23)
        Me.Txt_Ds_A2_Fase.TabIndex = 13
        Me.Txt_Ds_A2_Fase.TabStop = False
        Me.Txt_A2_Fase.Location = New System.Drawing.Point(38, 104)
        Me.Txt_A2_Fase.MaxLength = 2
        Me.Txt_A2_Fase.Name = "Txt_A2_Fase"
        Me.Txt_A2_Fase.ReadOnly = True
        Me.Txt_A2_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A2_Fase.TabIndex = 12
        Me.Txt_A2_Fase.TabStop = False
        Me.Txt_A2_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_A2_Fase.AutoSize = True
        Me.Lbl_A2_Fase.Location = New System.Drawing.Point(14, 108)
        Me.Lbl_A2_Fase.Name = "Lbl_A2_Fase"
        Me.Lbl_A2_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A2_Fase.TabIndex = 11
        Me.Lbl_A2_Fase.Text = "A2:"
        Me.Txt_Ds_A1_Fase.Location = New System.Drawing.Point(86, 79)
        Me.Txt_Ds_A1_Fase.MaxLength = 255
        Me.Txt_Ds_A1_Fase.Name = "Txt_Ds_A1_Fase"
        Me.Txt_Ds_A1_Fase.ReadOnly = True
        Me.Txt_Ds_A1_Fase.Size = New System.Drawing.Size(381, 23)
        Me.Txt_Ds_A1_Fase.TabIndex = 10
        Me.Txt_Ds_A1_Fase.TabStop = False
        Me.Txt_A1_Fase.Location = New System.Drawing.Point(38, 79)
        Me.Txt_A1_Fase.MaxLength = 2
        Me.Txt_A1_Fase.Name = "Txt_A1_Fase"
        Me.Txt_A1_Fase.ReadOnly = True
        Me.Txt_A1_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_A1_Fase.TabIndex = 9
        Me.Txt_A1_Fase.TabStop = False
        Me.Txt_A1_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_A1_Fase.AutoSize = True
        Me.Lbl_A1_Fase.Location = New System.Drawing.Point(14, 83)
        Me.Lbl_A1_Fase.Name = "Lbl_A1_Fase"
        Me.Lbl_A1_Fase.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A1_Fase.TabIndex = 8
        Me.Lbl_A1_Fase.Text = "A1:"
        Me.Txt_Ds_Tuc_Fase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tuc_Fase.Location = New System.Drawing.Point(86, 29)
        Me.Txt_Ds_Tuc_Fase.MaxLength = 255
        Me.Txt_Ds_Tuc_Fase.Name = "Txt_Ds_Tuc_Fase"
        Me.Txt_Ds_Tuc_Fase.ReadOnly = True
        Me.Txt_Ds_Tuc_Fase.Size = New System.Drawing.Size(381, 23)
        Me.Txt_Ds_Tuc_Fase.TabIndex = 4
        Me.Txt_Ds_Tuc_Fase.TabStop = False
        Me.Txt_Tuc_Fase.Location = New System.Drawing.Point(38, 29)
        Me.Txt_Tuc_Fase.MaxLength = 3
        Me.Txt_Tuc_Fase.Name = "Txt_Tuc_Fase"
        Me.Txt_Tuc_Fase.ReadOnly = True
        Me.Txt_Tuc_Fase.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Tuc_Fase.TabIndex = 3
        Me.Txt_Tuc_Fase.TabStop = False
        Me.Txt_Tuc_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Tuc_Fase.AutoSize = True
        Me.Lbl_Tuc_Fase.Location = New System.Drawing.Point(6, 33)
        Me.Lbl_Tuc_Fase.Name = "Lbl_Tuc_Fase"
        Me.Lbl_Tuc_Fase.Size = New System.Drawing.Size(32, 15)
        Me.Lbl_Tuc_Fase.TabIndex = 2
        Me.Lbl_Tuc_Fase.Text = "TUC:"
        Me.Txt_Ds_Tuc_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tuc_Neutro.Location = New System.Drawing.Point(564, 29)
        Me.Txt_Ds_Tuc_Neutro.MaxLength = 255
        Me.Txt_Ds_Tuc_Neutro.Name = "Txt_Ds_Tuc_Neutro"
        Me.Txt_Ds_Tuc_Neutro.ReadOnly = True
        Me.Txt_Ds_Tuc_Neutro.Size = New System.Drawing.Size(381, 23)
        Me.Txt_Ds_Tuc_Neutro.TabIndex = 28
        Me.Txt_Ds_Tuc_Neutro.TabStop = False
        Me.Txt_Tuc_Neutro.Location = New System.Drawing.Point(516, 29)
        Me.Txt_Tuc_Neutro.MaxLength = 3
        Me.Txt_Tuc_Neutro.Name = "Txt_Tuc_Neutro"
        Me.Txt_Tuc_Neutro.ReadOnly = True
        Me.Txt_Tuc_Neutro.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Tuc_Neutro.TabIndex = 27
        Me.Txt_Tuc_Neutro.TabStop = False
        Me.Txt_Tuc_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lbl_Tuc_Neutro.AutoSize = True
        Me.Lbl_Tuc_Neutro.Location = New System.Drawing.Point(484, 33)
        Me.Lbl_Tuc_Neutro.Name = "Lbl_Tuc_Neutro"
        Me.Lbl_Tuc_Neutro.Size = New System.Drawing.Size(32, 15)
        Me.Lbl_Tuc_Neutro.TabIndex = 26
        Me.Lbl_Tuc_Neutro.Text = "TUC:"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(982, 466)
        Me.Controls.Add(Me.Txt_Ds_Tipo_Condutor)
        Me.Controls.Add(Me.Txt_Sg_Tipo_Condutor)
        Me.Controls.Add(Me.Txt_Id_Tipo_Condutor)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tcl_Principal)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(998, 505)
        Me.Name = "Frm_Cadastro_Segmento_Condutor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro do Segmento do Condutor"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Material.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Material.PerformLayout()
        Me.Tcl_Dados_Tpg_Isolacao.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Isolacao.PerformLayout()
        Me.Tcl_Dados_Tpg_Bitola.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Bitola.PerformLayout()
        Me.Gbx_Dados_Corrente.ResumeLayout(False)
        Me.Gbx_Dados_Corrente.PerformLayout()
        Me.Gbx_Dados_R1_X1_Positiva.ResumeLayout(False)
        Me.Gbx_Dados_R1_X1_Positiva.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Dados_R0_X0_Zero.ResumeLayout(False)
        Me.Gbx_Dados_R0_X0_Zero.PerformLayout()
        Me.Gbx_Dados_Tracao_Projeto.ResumeLayout(False)
        Me.Gbx_Dados_Tracao_Projeto.PerformLayout()
        Me.Gbx_Dados_RN_XN_Neutro.ResumeLayout(False)
        Me.Gbx_Dados_RN_XN_Neutro.PerformLayout()
        Me.Gbx_Dados_Fator_Conversao.ResumeLayout(False)
        Me.Gbx_Dados_Fator_Conversao.PerformLayout()
        Me.Gbx_Dados_Outros.ResumeLayout(False)
        Me.Tcl_Principal.ResumeLayout(False)
        Me.Tcl_Principal_Tpg_Dados.ResumeLayout(False)
        Me.Tcl_Principal_Tpg_Dados.PerformLayout()
        Me.Tcl_Principal_Tpg_Caracteristicas.ResumeLayout(False)
        Me.Tcl_Principal_Tpg_Caracteristicas.PerformLayout()
        Me.Tcl_Principal_Tpg_MCPSE.ResumeLayout(False)
        Me.Tcl_Principal_Tpg_MCPSE.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
