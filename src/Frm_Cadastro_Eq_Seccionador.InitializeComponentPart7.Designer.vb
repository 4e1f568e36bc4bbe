Partial Class Frm_Cadastro_Eq_Seccionador
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    '
    'Pode ser modificado usando o Windows Form Designer.  Não o modifique 
    'usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.Lbl_Uar.AutoSize = True
        Me.Lbl_Uar.Location = New System.Drawing.Point(7, 126)
        Me.Lbl_Uar.Name = "Lbl_Uar"
        Me.Lbl_Uar.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Uar.TabIndex = 92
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
        Me.Txt_Ds_A6.TabIndex = 116
        Me.Txt_Ds_A6.TabStop = False
        '
        'Txt_A6
        '
        Me.Txt_A6.Location = New System.Drawing.Point(480, 180)
        Me.Txt_A6.MaxLength = 2
        Me.Txt_A6.Name = "Txt_A6"
        Me.Txt_A6.ReadOnly = True
        Me.Txt_A6.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A6.TabIndex = 115
        Me.Txt_A6.TabStop = False
        Me.Txt_A6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A6
        '
        Me.Lbl_A6.AutoSize = True
        Me.Lbl_A6.Location = New System.Drawing.Point(450, 184)
        Me.Lbl_A6.Name = "Lbl_A6"
        Me.Lbl_A6.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A6.TabIndex = 114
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
        Me.Txt_Ds_A5.TabIndex = 113
        Me.Txt_Ds_A5.TabStop = False
        '
        'Txt_A5
        '
        Me.Txt_A5.Location = New System.Drawing.Point(480, 151)
        Me.Txt_A5.MaxLength = 2
        Me.Txt_A5.Name = "Txt_A5"
        Me.Txt_A5.ReadOnly = True
        Me.Txt_A5.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A5.TabIndex = 112
        Me.Txt_A5.TabStop = False
        Me.Txt_A5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A5
        '
        Me.Lbl_A5.AutoSize = True
        Me.Lbl_A5.Location = New System.Drawing.Point(450, 155)
        Me.Lbl_A5.Name = "Lbl_A5"
        Me.Lbl_A5.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A5.TabIndex = 111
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
        Me.Txt_Ds_A4.TabIndex = 110
        Me.Txt_Ds_A4.TabStop = False
        '
        'Txt_A4
        '
        Me.Txt_A4.Location = New System.Drawing.Point(480, 122)
        Me.Txt_A4.MaxLength = 2
        Me.Txt_A4.Name = "Txt_A4"
        Me.Txt_A4.ReadOnly = True
        Me.Txt_A4.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A4.TabIndex = 109
        Me.Txt_A4.TabStop = False
        Me.Txt_A4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A4
        '
        Me.Lbl_A4.AutoSize = True
        Me.Lbl_A4.Location = New System.Drawing.Point(450, 126)
        Me.Lbl_A4.Name = "Lbl_A4"
        Me.Lbl_A4.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A4.TabIndex = 108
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
        Me.Txt_Ds_A3.TabIndex = 107
        Me.Txt_Ds_A3.TabStop = False
        '
        'Txt_A3
        '
        Me.Txt_A3.Location = New System.Drawing.Point(480, 93)
        Me.Txt_A3.MaxLength = 2
        Me.Txt_A3.Name = "Txt_A3"
        Me.Txt_A3.ReadOnly = True
        Me.Txt_A3.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A3.TabIndex = 106
        Me.Txt_A3.TabStop = False
        Me.Txt_A3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A3
        '
        Me.Lbl_A3.AutoSize = True
        Me.Lbl_A3.Location = New System.Drawing.Point(450, 97)
        Me.Lbl_A3.Name = "Lbl_A3"
        Me.Lbl_A3.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A3.TabIndex = 105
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
        Me.Txt_Ds_A2.TabIndex = 104
        Me.Txt_Ds_A2.TabStop = False
        '
        'Txt_A2
        '
        Me.Txt_A2.Location = New System.Drawing.Point(480, 64)
        Me.Txt_A2.MaxLength = 2
        Me.Txt_A2.Name = "Txt_A2"
        Me.Txt_A2.ReadOnly = True
        Me.Txt_A2.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A2.TabIndex = 103
        Me.Txt_A2.TabStop = False
        Me.Txt_A2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A2
        '
        Me.Lbl_A2.AutoSize = True
        Me.Lbl_A2.Location = New System.Drawing.Point(450, 68)
        Me.Lbl_A2.Name = "Lbl_A2"
        Me.Lbl_A2.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A2.TabIndex = 102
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
        Me.Txt_Ds_A1.TabIndex = 101
        Me.Txt_Ds_A1.TabStop = False
        '
        'Txt_A1
        '
        Me.Txt_A1.Location = New System.Drawing.Point(480, 35)
        Me.Txt_A1.MaxLength = 2
        Me.Txt_A1.Name = "Txt_A1"
        Me.Txt_A1.ReadOnly = True
        Me.Txt_A1.Size = New System.Drawing.Size(35, 23)
        Me.Txt_A1.TabIndex = 100
        Me.Txt_A1.TabStop = False
        Me.Txt_A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_A1
        '
        Me.Lbl_A1.AutoSize = True
        Me.Lbl_A1.Location = New System.Drawing.Point(450, 39)
        Me.Lbl_A1.Name = "Lbl_A1"
        Me.Lbl_A1.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_A1.TabIndex = 99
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
        Me.Txt_Ds_Tuc.TabIndex = 80
        Me.Txt_Ds_Tuc.TabStop = False
        '
        'Txt_Tuc
        '
        Me.Txt_Tuc.Location = New System.Drawing.Point(47, 6)
        Me.Txt_Tuc.MaxLength = 3
        Me.Txt_Tuc.Name = "Txt_Tuc"
        Me.Txt_Tuc.ReadOnly = True
        Me.Txt_Tuc.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Tuc.TabIndex = 79
        Me.Txt_Tuc.TabStop = False
        Me.Txt_Tuc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tuc
        '
        Me.Lbl_Tuc.AutoSize = True
        Me.Lbl_Tuc.Location = New System.Drawing.Point(7, 10)
        Me.Lbl_Tuc.Name = "Lbl_Tuc"
        Me.Lbl_Tuc.Size = New System.Drawing.Size(32, 15)
        Me.Lbl_Tuc.TabIndex = 78
        Me.Lbl_Tuc.Text = "TUC:"
        '
        'Txt_Ds_Cm
        '
        Me.Txt_Ds_Cm.Location = New System.Drawing.Point(99, 35)
        Me.Txt_Ds_Cm.MaxLength = 255
        Me.Txt_Ds_Cm.Name = "Txt_Ds_Cm"
        Me.Txt_Ds_Cm.ReadOnly = True
        Me.Txt_Ds_Cm.Size = New System.Drawing.Size(335, 23)
        Me.Txt_Ds_Cm.TabIndex = 85
        Me.Txt_Ds_Cm.TabStop = False
        '
        'Txt_Cm
        '
        Me.Txt_Cm.Location = New System.Drawing.Point(47, 35)
        Me.Txt_Cm.MaxLength = 3
        Me.Txt_Cm.Name = "Txt_Cm"
        Me.Txt_Cm.ReadOnly = True
        Me.Txt_Cm.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Cm.TabIndex = 84
        Me.Txt_Cm.TabStop = False
        Me.Txt_Cm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Cm
        '
        Me.Lbl_Cm.AutoSize = True
        Me.Lbl_Cm.Location = New System.Drawing.Point(7, 39)
        Me.Lbl_Cm.Name = "Lbl_Cm"
        Me.Lbl_Cm.Size = New System.Drawing.Size(29, 15)
        Me.Lbl_Cm.TabIndex = 83
        Me.Lbl_Cm.Text = "CM:"
        '
        'Txt_Ds_Ti
        '
        Me.Txt_Ds_Ti.Location = New System.Drawing.Point(99, 64)
        Me.Txt_Ds_Ti.MaxLength = 255
        Me.Txt_Ds_Ti.Name = "Txt_Ds_Ti"
        Me.Txt_Ds_Ti.ReadOnly = True
        Me.Txt_Ds_Ti.Size = New System.Drawing.Size(335, 23)
        Me.Txt_Ds_Ti.TabIndex = 88
        Me.Txt_Ds_Ti.TabStop = False
        '
        'Txt_Ti
        '
        Me.Txt_Ti.Location = New System.Drawing.Point(47, 64)
        Me.Txt_Ti.MaxLength = 2
        Me.Txt_Ti.Name = "Txt_Ti"
        Me.Txt_Ti.ReadOnly = True
        Me.Txt_Ti.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Ti.TabIndex = 87
        Me.Txt_Ti.TabStop = False
        Me.Txt_Ti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ti
        '
        Me.Lbl_Ti.AutoSize = True
        Me.Lbl_Ti.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Ti.Name = "Lbl_Ti"
        Me.Lbl_Ti.Size = New System.Drawing.Size(19, 15)
        Me.Lbl_Ti.TabIndex = 86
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
        Me.Txt_Odi.TabIndex = 82
        Me.Txt_Odi.TabStop = False
        '
        'Lbl_Odi
        '
        Me.Lbl_Odi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Odi.AutoSize = True
        Me.Lbl_Odi.Location = New System.Drawing.Point(862, 10)
        Me.Lbl_Odi.Name = "Lbl_Odi"
        Me.Lbl_Odi.Size = New System.Drawing.Size(30, 15)
        Me.Lbl_Odi.TabIndex = 81
        Me.Lbl_Odi.Text = "ODI:"
        '
        'Frm_Cadastro_Eq_Seccionador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(969, 439)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Cadastro_Eq_Seccionador"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Equipamento Seccionador"
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.PerformLayout()
        Me.Tcl_Dados_Tpg_Faseamento.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Faseamento.PerformLayout()
        Me.Tcl_Dados_Tpg_Outros.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Outros.PerformLayout()
        Me.Tcl_Dados_Tpg_Localizacao.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Localizacao.PerformLayout()
        Me.Tcl_Dados_Tpg_Instalacao.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Instalacao.PerformLayout()
        Me.Tcl_Dados_Tpg_MCPSE.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_MCPSE.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
