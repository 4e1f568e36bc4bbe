Partial Public Class Frm_Cadastro_Segmento_Media_Tensao
    Inherits System.Windows.Forms.Form

    'Essa parte da classe contém códigos gerados automaticamente pelo Windows Form Designer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()

        ' 
        ' Ttp_TextoAjuda
        ' 
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Prox_Tipo_Fases_Polos, "Próximo Registro")

        ' 
        ' Btn_Reg_Prox_Tipo_Fases_Polos
        ' 
        Btn_Reg_Prox_Tipo_Fases_Polos.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ant_Tipo_Fases_Polos
        ' 
        Btn_Reg_Ant_Tipo_Fases_Polos.Enabled = False
        Btn_Reg_Ant_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_anterior
        Btn_Reg_Ant_Tipo_Fases_Polos.Location = New System.Drawing.Point(284, 123)
        Btn_Reg_Ant_Tipo_Fases_Polos.Name = "Btn_Reg_Ant_Tipo_Fases_Polos"
        Btn_Reg_Ant_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ant_Tipo_Fases_Polos.TabIndex = 48
        Btn_Reg_Ant_Tipo_Fases_Polos.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ant_Tipo_Fases_Polos, "Registro Anterior")
        Btn_Reg_Ant_Tipo_Fases_Polos.UseVisualStyleBackColor = True

        ' 
        ' Btn_Cadastro_Tipo_Fases_Polos
        ' 
        Btn_Cadastro_Tipo_Fases_Polos.Enabled = False
        Btn_Cadastro_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Cadastro_Tipo_Fases_Polos.Image = My.Resources.Resources.add1
        Btn_Cadastro_Tipo_Fases_Polos.Location = New System.Drawing.Point(353, 123)
        Btn_Cadastro_Tipo_Fases_Polos.Name = "Btn_Cadastro_Tipo_Fases_Polos"
        Btn_Cadastro_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Btn_Cadastro_Tipo_Fases_Polos.TabIndex = 51
        Btn_Cadastro_Tipo_Fases_Polos.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Cadastro_Tipo_Fases_Polos, "Cadastro")
        Btn_Cadastro_Tipo_Fases_Polos.UseVisualStyleBackColor = True

        ' 
        ' Btn_Localiza_Tipo_Fases_Polos
        ' 
        Btn_Localiza_Tipo_Fases_Polos.Enabled = False
        Btn_Localiza_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Localiza_Tipo_Fases_Polos.Image = My.Resources.Resources.search1
        Btn_Localiza_Tipo_Fases_Polos.Location = New System.Drawing.Point(238, 123)
        Btn_Localiza_Tipo_Fases_Polos.Name = "Btn_Localiza_Tipo_Fases_Polos"
        Btn_Localiza_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Btn_Localiza_Tipo_Fases_Polos.TabIndex = 46
        Btn_Localiza_Tipo_Fases_Polos.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Tipo_Fases_Polos, "Localiza (F3)")
        Btn_Localiza_Tipo_Fases_Polos.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ult_Tipo_Fase_Conexao
        ' 
        Btn_Reg_Ult_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_ultimo
        Btn_Reg_Ult_Tipo_Fase_Conexao.Location = New System.Drawing.Point(330, 94)
        Btn_Reg_Ult_Tipo_Fase_Conexao.Name = "Btn_Reg_Ult_Tipo_Fase_Conexao"
        Btn_Reg_Ult_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ult_Tipo_Fase_Conexao.TabIndex = 36
        Btn_Reg_Ult_Tipo_Fase_Conexao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ult_Tipo_Fase_Conexao, "Último Registro")
        Btn_Reg_Ult_Tipo_Fase_Conexao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Pri_Tipo_Fase_Conexao
        ' 
        Btn_Reg_Pri_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_primeiro
        Btn_Reg_Pri_Tipo_Fase_Conexao.Location = New System.Drawing.Point(261, 94)
        Btn_Reg_Pri_Tipo_Fase_Conexao.Name = "Btn_Reg_Pri_Tipo_Fase_Conexao"
        Btn_Reg_Pri_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Pri_Tipo_Fase_Conexao.TabIndex = 33
        Btn_Reg_Pri_Tipo_Fase_Conexao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Pri_Tipo_Fase_Conexao, "Primeiro Registro")
        Btn_Reg_Pri_Tipo_Fase_Conexao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Prox_Tipo_Fase_Conexao
        ' 
        Btn_Reg_Prox_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_proximo
        Btn_Reg_Prox_Tipo_Fase_Conexao.Location = New System.Drawing.Point(307, 94)
        Btn_Reg_Prox_Tipo_Fase_Conexao.Name = "Btn_Reg_Prox_Tipo_Fase_Conexao"
        Btn_Reg_Prox_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Prox_Tipo_Fase_Conexao.TabIndex = 35
        Btn_Reg_Prox_Tipo_Fase_Conexao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Prox_Tipo_Fase_Conexao, "Próximo Registro")
        Btn_Reg_Prox_Tipo_Fase_Conexao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ant_Tipo_Fase_Conexao
        ' 
        Btn_Reg_Ant_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_anterior
        Btn_Reg_Ant_Tipo_Fase_Conexao.Location = New System.Drawing.Point(284, 94)
        Btn_Reg_Ant_Tipo_Fase_Conexao.Name = "Btn_Reg_Ant_Tipo_Fase_Conexao"
        Btn_Reg_Ant_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ant_Tipo_Fase_Conexao.TabIndex = 34
        Btn_Reg_Ant_Tipo_Fase_Conexao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ant_Tipo_Fase_Conexao, "Registro Anterior")
        Btn_Reg_Ant_Tipo_Fase_Conexao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Cadastro_Tipo_Fase_Conexao
        ' 
        Btn_Cadastro_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Cadastro_Tipo_Fase_Conexao.Image = My.Resources.Resources.add1
        Btn_Cadastro_Tipo_Fase_Conexao.Location = New System.Drawing.Point(353, 94)
        Btn_Cadastro_Tipo_Fase_Conexao.Name = "Btn_Cadastro_Tipo_Fase_Conexao"
        Btn_Cadastro_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Btn_Cadastro_Tipo_Fase_Conexao.TabIndex = 37
        Btn_Cadastro_Tipo_Fase_Conexao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Cadastro_Tipo_Fase_Conexao, "Cadastro")
        Btn_Cadastro_Tipo_Fase_Conexao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Localiza_Tipo_Fase_Conexao
        ' 
        Btn_Localiza_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Localiza_Tipo_Fase_Conexao.Image = My.Resources.Resources.search1
        Btn_Localiza_Tipo_Fase_Conexao.Location = New System.Drawing.Point(238, 94)
        Btn_Localiza_Tipo_Fase_Conexao.Name = "Btn_Localiza_Tipo_Fase_Conexao"
        Btn_Localiza_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Btn_Localiza_Tipo_Fase_Conexao.TabIndex = 32
        Btn_Localiza_Tipo_Fase_Conexao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Tipo_Fase_Conexao, "Localiza (F3)")
        Btn_Localiza_Tipo_Fase_Conexao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ult_Tipo_Jumper_Segmento
        ' 
        Btn_Reg_Ult_Tipo_Jumper_Segmento.Image = My.Resources.Resources.seta_ultimo
        Btn_Reg_Ult_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(330, 65)
        Btn_Reg_Ult_Tipo_Jumper_Segmento.Name = "Btn_Reg_Ult_Tipo_Jumper_Segmento"
        Btn_Reg_Ult_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ult_Tipo_Jumper_Segmento.TabIndex = 26
        Btn_Reg_Ult_Tipo_Jumper_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ult_Tipo_Jumper_Segmento, "Último Registro")
        Btn_Reg_Ult_Tipo_Jumper_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Pri_Tipo_Jumper_Segmento
        ' 
        Btn_Reg_Pri_Tipo_Jumper_Segmento.Image = My.Resources.Resources.seta_primeiro
        Btn_Reg_Pri_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(261, 65)
        Btn_Reg_Pri_Tipo_Jumper_Segmento.Name = "Btn_Reg_Pri_Tipo_Jumper_Segmento"
        Btn_Reg_Pri_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Pri_Tipo_Jumper_Segmento.TabIndex = 23
        Btn_Reg_Pri_Tipo_Jumper_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Pri_Tipo_Jumper_Segmento, "Primeiro Registro")
        Btn_Reg_Pri_Tipo_Jumper_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Prox_Tipo_Jumper_Segmento
        ' 
        Btn_Reg_Prox_Tipo_Jumper_Segmento.Image = My.Resources.Resources.seta_proximo
        Btn_Reg_Prox_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(307, 65)
        Btn_Reg_Prox_Tipo_Jumper_Segmento.Name = "Btn_Reg_Prox_Tipo_Jumper_Segmento"
        Btn_Reg_Prox_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Prox_Tipo_Jumper_Segmento.TabIndex = 25
        Btn_Reg_Prox_Tipo_Jumper_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Prox_Tipo_Jumper_Segmento, "Próximo Registro")
        Btn_Reg_Prox_Tipo_Jumper_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ant_Tipo_Jumper_Segmento
        ' 
        Btn_Reg_Ant_Tipo_Jumper_Segmento.Image = My.Resources.Resources.seta_anterior
        Btn_Reg_Ant_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(284, 65)
        Btn_Reg_Ant_Tipo_Jumper_Segmento.Name = "Btn_Reg_Ant_Tipo_Jumper_Segmento"
        Btn_Reg_Ant_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ant_Tipo_Jumper_Segmento.TabIndex = 24
        Btn_Reg_Ant_Tipo_Jumper_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ant_Tipo_Jumper_Segmento, "Registro Anterior")
        Btn_Reg_Ant_Tipo_Jumper_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Cadastro_Tipo_Jumper_Segmento
        ' 
        Btn_Cadastro_Tipo_Jumper_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Cadastro_Tipo_Jumper_Segmento.Image = My.Resources.Resources.add1
        Btn_Cadastro_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(353, 65)
        Btn_Cadastro_Tipo_Jumper_Segmento.Name = "Btn_Cadastro_Tipo_Jumper_Segmento"
        Btn_Cadastro_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Cadastro_Tipo_Jumper_Segmento.TabIndex = 27
        Btn_Cadastro_Tipo_Jumper_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Cadastro_Tipo_Jumper_Segmento, "Cadastro")
        Btn_Cadastro_Tipo_Jumper_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Localiza_Tipo_Jumper_Segmento
        ' 
        Btn_Localiza_Tipo_Jumper_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Localiza_Tipo_Jumper_Segmento.Image = My.Resources.Resources.search1
        Btn_Localiza_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(238, 65)
        Btn_Localiza_Tipo_Jumper_Segmento.Name = "Btn_Localiza_Tipo_Jumper_Segmento"
        Btn_Localiza_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Localiza_Tipo_Jumper_Segmento.TabIndex = 22
        Btn_Localiza_Tipo_Jumper_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Tipo_Jumper_Segmento, "Localiza (F3)")
        Btn_Localiza_Tipo_Jumper_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ult_Tipo_Natureza_Segmento
        ' 
        Btn_Reg_Ult_Tipo_Natureza_Segmento.Image = My.Resources.Resources.seta_ultimo
        Btn_Reg_Ult_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(330, 36)
        Btn_Reg_Ult_Tipo_Natureza_Segmento.Name = "Btn_Reg_Ult_Tipo_Natureza_Segmento"
        Btn_Reg_Ult_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ult_Tipo_Natureza_Segmento.TabIndex = 16
        Btn_Reg_Ult_Tipo_Natureza_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ult_Tipo_Natureza_Segmento, "Último Registro")
        Btn_Reg_Ult_Tipo_Natureza_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Pri_Tipo_Natureza_Segmento
        ' 
        Btn_Reg_Pri_Tipo_Natureza_Segmento.Image = My.Resources.Resources.seta_primeiro
        Btn_Reg_Pri_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(261, 36)
        Btn_Reg_Pri_Tipo_Natureza_Segmento.Name = "Btn_Reg_Pri_Tipo_Natureza_Segmento"
        Btn_Reg_Pri_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Pri_Tipo_Natureza_Segmento.TabIndex = 13
        Btn_Reg_Pri_Tipo_Natureza_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Pri_Tipo_Natureza_Segmento, "Primeiro Registro")
        Btn_Reg_Pri_Tipo_Natureza_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Prox_Tipo_Natureza_Segmento
        ' 
        Btn_Reg_Prox_Tipo_Natureza_Segmento.Image = My.Resources.Resources.seta_proximo
        Btn_Reg_Prox_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(307, 36)
        Btn_Reg_Prox_Tipo_Natureza_Segmento.Name = "Btn_Reg_Prox_Tipo_Natureza_Segmento"
        Btn_Reg_Prox_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Prox_Tipo_Natureza_Segmento.TabIndex = 15
        Btn_Reg_Prox_Tipo_Natureza_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Prox_Tipo_Natureza_Segmento, "Próximo Registro")
        Btn_Reg_Prox_Tipo_Natureza_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ant_Tipo_Natureza_Segmento
        ' 
        Btn_Reg_Ant_Tipo_Natureza_Segmento.Image = My.Resources.Resources.seta_anterior
        Btn_Reg_Ant_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(284, 36)
        Btn_Reg_Ant_Tipo_Natureza_Segmento.Name = "Btn_Reg_Ant_Tipo_Natureza_Segmento"
        Btn_Reg_Ant_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ant_Tipo_Natureza_Segmento.TabIndex = 14
        Btn_Reg_Ant_Tipo_Natureza_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ant_Tipo_Natureza_Segmento, "Registro Anterior")
        Btn_Reg_Ant_Tipo_Natureza_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Cadastro_Tipo_Natureza_Segmento
        ' 
        Btn_Cadastro_Tipo_Natureza_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Cadastro_Tipo_Natureza_Segmento.Image = My.Resources.Resources.add1
        Btn_Cadastro_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(353, 36)
        Btn_Cadastro_Tipo_Natureza_Segmento.Name = "Btn_Cadastro_Tipo_Natureza_Segmento"
        Btn_Cadastro_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Cadastro_Tipo_Natureza_Segmento.TabIndex = 17
        Btn_Cadastro_Tipo_Natureza_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Cadastro_Tipo_Natureza_Segmento, "Cadastro")
        Btn_Cadastro_Tipo_Natureza_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Localiza_Tipo_Natureza_Segmento
        ' 
        Btn_Localiza_Tipo_Natureza_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Localiza_Tipo_Natureza_Segmento.Image = My.Resources.Resources.search1
        Btn_Localiza_Tipo_Natureza_Segmento.Location = New System.Drawing.Point(238, 36)
        Btn_Localiza_Tipo_Natureza_Segmento.Name = "Btn_Localiza_Tipo_Natureza_Segmento"
        Btn_Localiza_Tipo_Natureza_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Localiza_Tipo_Natureza_Segmento.TabIndex = 12
        Btn_Localiza_Tipo_Natureza_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Tipo_Natureza_Segmento, "Localiza (F3)")
        Btn_Localiza_Tipo_Natureza_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ult_Tipo_Trecho_Segmento
        ' 
        Btn_Reg_Ult_Tipo_Trecho_Segmento.Image = My.Resources.Resources.seta_ultimo
        Btn_Reg_Ult_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(330, 7)
        Btn_Reg_Ult_Tipo_Trecho_Segmento.Name = "Btn_Reg_Ult_Tipo_Trecho_Segmento"
        Btn_Reg_Ult_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ult_Tipo_Trecho_Segmento.TabIndex = 6
        Btn_Reg_Ult_Tipo_Trecho_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ult_Tipo_Trecho_Segmento, "Último Registro")
        Btn_Reg_Ult_Tipo_Trecho_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Pri_Tipo_Trecho_Segmento
        ' 
        Btn_Reg_Pri_Tipo_Trecho_Segmento.Image = My.Resources.Resources.seta_primeiro
        Btn_Reg_Pri_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(261, 7)
        Btn_Reg_Pri_Tipo_Trecho_Segmento.Name = "Btn_Reg_Pri_Tipo_Trecho_Segmento"
        Btn_Reg_Pri_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Pri_Tipo_Trecho_Segmento.TabIndex = 3
        Btn_Reg_Pri_Tipo_Trecho_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Pri_Tipo_Trecho_Segmento, "Primeiro Registro")
        Btn_Reg_Pri_Tipo_Trecho_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Prox_Tipo_Trecho_Segmento
        ' 
        Btn_Reg_Prox_Tipo_Trecho_Segmento.Image = My.Resources.Resources.seta_proximo
        Btn_Reg_Prox_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(307, 7)
        Btn_Reg_Prox_Tipo_Trecho_Segmento.Name = "Btn_Reg_Prox_Tipo_Trecho_Segmento"
        Btn_Reg_Prox_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Prox_Tipo_Trecho_Segmento.TabIndex = 5
        Btn_Reg_Prox_Tipo_Trecho_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Prox_Tipo_Trecho_Segmento, "Próximo Registro")
        Btn_Reg_Prox_Tipo_Trecho_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ant_Tipo_Trecho_Segmento
        ' 
        Btn_Reg_Ant_Tipo_Trecho_Segmento.Image = My.Resources.Resources.seta_anterior
        Btn_Reg_Ant_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(284, 7)
        Btn_Reg_Ant_Tipo_Trecho_Segmento.Name = "Btn_Reg_Ant_Tipo_Trecho_Segmento"
        Btn_Reg_Ant_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ant_Tipo_Trecho_Segmento.TabIndex = 4
        Btn_Reg_Ant_Tipo_Trecho_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ant_Tipo_Trecho_Segmento, "Registro Anterior")
        Btn_Reg_Ant_Tipo_Trecho_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Cadastro_Tipo_Trecho_Segmento
        ' 
        Btn_Cadastro_Tipo_Trecho_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Cadastro_Tipo_Trecho_Segmento.Image = My.Resources.Resources.add1
        Btn_Cadastro_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(353, 7)
        Btn_Cadastro_Tipo_Trecho_Segmento.Name = "Btn_Cadastro_Tipo_Trecho_Segmento"
        Btn_Cadastro_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Cadastro_Tipo_Trecho_Segmento.TabIndex = 7
        Btn_Cadastro_Tipo_Trecho_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Cadastro_Tipo_Trecho_Segmento, "Cadastro")
        Btn_Cadastro_Tipo_Trecho_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Localiza_Tipo_Trecho_Segmento
        ' 
        Btn_Localiza_Tipo_Trecho_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Localiza_Tipo_Trecho_Segmento.Image = My.Resources.Resources.search1
        Btn_Localiza_Tipo_Trecho_Segmento.Location = New System.Drawing.Point(238, 7)
        Btn_Localiza_Tipo_Trecho_Segmento.Name = "Btn_Localiza_Tipo_Trecho_Segmento"
        Btn_Localiza_Tipo_Trecho_Segmento.Size = New System.Drawing.Size(23, 23)
        Btn_Localiza_Tipo_Trecho_Segmento.TabIndex = 2
        Btn_Localiza_Tipo_Trecho_Segmento.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Tipo_Trecho_Segmento, "Localiza (F3)")
        Btn_Localiza_Tipo_Trecho_Segmento.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ult_Segmento_Condutor
        ' 
        Btn_Reg_Ult_Segmento_Condutor.Image = My.Resources.Resources.seta_ultimo
        Btn_Reg_Ult_Segmento_Condutor.Location = New System.Drawing.Point(330, 33)
        Btn_Reg_Ult_Segmento_Condutor.Name = "Btn_Reg_Ult_Segmento_Condutor"
        Btn_Reg_Ult_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ult_Segmento_Condutor.TabIndex = 13
        Btn_Reg_Ult_Segmento_Condutor.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ult_Segmento_Condutor, "Último Registro")
        Btn_Reg_Ult_Segmento_Condutor.UseVisualStyleBackColor = True

        ' 
        ' Btn_Localiza_Segmento_Condutor
        ' 
        Btn_Localiza_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Localiza_Segmento_Condutor.Image = My.Resources.Resources.search1
        Btn_Localiza_Segmento_Condutor.Location = New System.Drawing.Point(238, 33)
        Btn_Localiza_Segmento_Condutor.Name = "Btn_Localiza_Segmento_Condutor"
        Btn_Localiza_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Btn_Localiza_Segmento_Condutor.TabIndex = 9
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Segmento_Condutor, "Localiza")
        Btn_Localiza_Segmento_Condutor.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Pri_Segmento_Condutor
        ' 
        Btn_Reg_Pri_Segmento_Condutor.Image = My.Resources.Resources.seta_primeiro
        Btn_Reg_Pri_Segmento_Condutor.Location = New System.Drawing.Point(261, 33)
        Btn_Reg_Pri_Segmento_Condutor.Name = "Btn_Reg_Pri_Segmento_Condutor"
        Btn_Reg_Pri_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Pri_Segmento_Condutor.TabIndex = 10
        Btn_Reg_Pri_Segmento_Condutor.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Pri_Segmento_Condutor, "Primeiro Registro")
        Btn_Reg_Pri_Segmento_Condutor.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Prox_Segmento_Condutor
        ' 
        Btn_Reg_Prox_Segmento_Condutor.Image = My.Resources.Resources.seta_proximo
        Btn_Reg_Prox_Segmento_Condutor.Location = New System.Drawing.Point(307, 33)
        Btn_Reg_Prox_Segmento_Condutor.Name = "Btn_Reg_Prox_Segmento_Condutor"
        Btn_Reg_Prox_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Prox_Segmento_Condutor.TabIndex = 12
        Btn_Reg_Prox_Segmento_Condutor.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Prox_Segmento_Condutor, "Próximo Registro")
        Btn_Reg_Prox_Segmento_Condutor.UseVisualStyleBackColor = True

        ' 
        ' Btn_Cadastro_Segmento_Condutor
        ' 
        Btn_Cadastro_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Cadastro_Segmento_Condutor.Image = My.Resources.Resources.add1
        Btn_Cadastro_Segmento_Condutor.Location = New System.Drawing.Point(353, 33)
        Btn_Cadastro_Segmento_Condutor.Name = "Btn_Cadastro_Segmento_Condutor"
        Btn_Cadastro_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Btn_Cadastro_Segmento_Condutor.TabIndex = 14
        Btn_Cadastro_Segmento_Condutor.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Cadastro_Segmento_Condutor, "Cadastro")
        Btn_Cadastro_Segmento_Condutor.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ant_Segmento_Condutor
        ' 
        Btn_Reg_Ant_Segmento_Condutor.Image = My.Resources.Resources.seta_anterior
        Btn_Reg_Ant_Segmento_Condutor.Location = New System.Drawing.Point(284, 33)
        Btn_Reg_Ant_Segmento_Condutor.Name = "Btn_Reg_Ant_Segmento_Condutor"
        Btn_Reg_Ant_Segmento_Condutor.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ant_Segmento_Condutor.TabIndex = 11
        Btn_Reg_Ant_Segmento_Condutor.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ant_Segmento_Condutor, "Registro Anterior")
        Btn_Reg_Ant_Segmento_Condutor.UseVisualStyleBackColor = True

        ' 
        ' Btn_Localiza_Situacao_Segmento_Media_Tensao
        ' 
        Btn_Localiza_Situacao_Segmento_Media_Tensao.Enabled = False
        Btn_Localiza_Situacao_Segmento_Media_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Localiza_Situacao_Segmento_Media_Tensao.Image = My.Resources.Resources.search1
        Btn_Localiza_Situacao_Segmento_Media_Tensao.Location = New System.Drawing.Point(238, 181)
        Btn_Localiza_Situacao_Segmento_Media_Tensao.Name = "Btn_Localiza_Situacao_Segmento_Media_Tensao"
        Btn_Localiza_Situacao_Segmento_Media_Tensao.Size = New System.Drawing.Size(23, 23)
        Btn_Localiza_Situacao_Segmento_Media_Tensao.TabIndex = 82
        Btn_Localiza_Situacao_Segmento_Media_Tensao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Situacao_Segmento_Media_Tensao, "Localiza")
        Btn_Localiza_Situacao_Segmento_Media_Tensao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Cadastro_Situacao_Segmento_Media_Tensao
        ' 
        Btn_Cadastro_Situacao_Segmento_Media_Tensao.Enabled = False
        Btn_Cadastro_Situacao_Segmento_Media_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Cadastro_Situacao_Segmento_Media_Tensao.Image = My.Resources.Resources.add1
        Btn_Cadastro_Situacao_Segmento_Media_Tensao.Location = New System.Drawing.Point(353, 181)
        Btn_Cadastro_Situacao_Segmento_Media_Tensao.Name = "Btn_Cadastro_Situacao_Segmento_Media_Tensao"
        Btn_Cadastro_Situacao_Segmento_Media_Tensao.Size = New System.Drawing.Size(23, 23)
        Btn_Cadastro_Situacao_Segmento_Media_Tensao.TabIndex = 87
        Btn_Cadastro_Situacao_Segmento_Media_Tensao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Cadastro_Situacao_Segmento_Media_Tensao, "Cadastro")
        Btn_Cadastro_Situacao_Segmento_Media_Tensao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ant_Situacao_Segmento_Media_Tensao
        ' 
        Btn_Reg_Ant_Situacao_Segmento_Media_Tensao.Enabled = False
        Btn_Reg_Ant_Situacao_Segmento_Media_Tensao.Image = My.Resources.Resources.seta_anterior
        Btn_Reg_Ant_Situacao_Segmento_Media_Tensao.Location = New System.Drawing.Point(284, 181)
        Btn_Reg_Ant_Situacao_Segmento_Media_Tensao.Name = "Btn_Reg_Ant_Situacao_Segmento_Media_Tensao"
        Btn_Reg_Ant_Situacao_Segmento_Media_Tensao.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ant_Situacao_Segmento_Media_Tensao.TabIndex = 84
        Btn_Reg_Ant_Situacao_Segmento_Media_Tensao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ant_Situacao_Segmento_Media_Tensao, "Registro Anterior")
        Btn_Reg_Ant_Situacao_Segmento_Media_Tensao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Prox_Situacao_Segmento_Media_Tensao
        ' 
        Btn_Reg_Prox_Situacao_Segmento_Media_Tensao.Enabled = False
        Btn_Reg_Prox_Situacao_Segmento_Media_Tensao.Image = My.Resources.Resources.seta_proximo
        Btn_Reg_Prox_Situacao_Segmento_Media_Tensao.Location = New System.Drawing.Point(307, 181)
        Btn_Reg_Prox_Situacao_Segmento_Media_Tensao.Name = "Btn_Reg_Prox_Situacao_Segmento_Media_Tensao"
        Btn_Reg_Prox_Situacao_Segmento_Media_Tensao.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Prox_Situacao_Segmento_Media_Tensao.TabIndex = 85
        Btn_Reg_Prox_Situacao_Segmento_Media_Tensao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Prox_Situacao_Segmento_Media_Tensao, "Próximo Registro")
        Btn_Reg_Prox_Situacao_Segmento_Media_Tensao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ult_Situacao_Segmento_Media_Tensao
        ' 
        Btn_Reg_Ult_Situacao_Segmento_Media_Tensao.Enabled = False
        Btn_Reg_Ult_Situacao_Segmento_Media_Tensao.Image = My.Resources.Resources.seta_ultimo
        Btn_Reg_Ult_Situacao_Segmento_Media_Tensao.Location = New System.Drawing.Point(330, 181)
        Btn_Reg_Ult_Situacao_Segmento_Media_Tensao.Name = "Btn_Reg_Ult_Situacao_Segmento_Media_Tensao"
        Btn_Reg_Ult_Situacao_Segmento_Media_Tensao.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ult_Situacao_Segmento_Media_Tensao.TabIndex = 86
        Btn_Reg_Ult_Situacao_Segmento_Media_Tensao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ult_Situacao_Segmento_Media_Tensao, "Último Registro")
        Btn_Reg_Ult_Situacao_Segmento_Media_Tensao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Pri_Situacao_Segmento_Media_Tensao
        ' 
        Btn_Reg_Pri_Situacao_Segmento_Media_Tensao.Enabled = False
        Btn_Reg_Pri_Situacao_Segmento_Media_Tensao.Image = My.Resources.Resources.seta_primeiro
        Btn_Reg_Pri_Situacao_Segmento_Media_Tensao.Location = New System.Drawing.Point(261, 181)
        Btn_Reg_Pri_Situacao_Segmento_Media_Tensao.Name = "Btn_Reg_Pri_Situacao_Segmento_Media_Tensao"
        Btn_Reg_Pri_Situacao_Segmento_Media_Tensao.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Pri_Situacao_Segmento_Media_Tensao.TabIndex = 83
        Btn_Reg_Pri_Situacao_Segmento_Media_Tensao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Pri_Situacao_Segmento_Media_Tensao, "Primeiro Registro")
        Btn_Reg_Pri_Situacao_Segmento_Media_Tensao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Localiza_Regiao
        ' 
        Btn_Localiza_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Localiza_Regiao.Image = My.Resources.Resources.search1
        Btn_Localiza_Regiao.Location = New System.Drawing.Point(238, 152)
        Btn_Localiza_Regiao.Name = "Btn_Localiza_Regiao"
        Btn_Localiza_Regiao.Size = New System.Drawing.Size(23, 23)
        Btn_Localiza_Regiao.TabIndex = 52
        Btn_Localiza_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Regiao, "Localiza")
        Btn_Localiza_Regiao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Localiza_Un_Seccionador
        ' 
        Btn_Localiza_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Localiza_Un_Seccionador.Image = My.Resources.Resources.search1
        Btn_Localiza_Un_Seccionador.Location = New System.Drawing.Point(238, 94)
        Btn_Localiza_Un_Seccionador.Name = "Btn_Localiza_Un_Seccionador"
        Btn_Localiza_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Btn_Localiza_Un_Seccionador.TabIndex = 32
        Btn_Localiza_Un_Seccionador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Un_Seccionador, "Localiza")
        Btn_Localiza_Un_Seccionador.UseVisualStyleBackColor = True

        ' 
        ' Btn_Cadastro_Un_Seccionador
        ' 
        Btn_Cadastro_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Cadastro_Un_Seccionador.Image = My.Resources.Resources.add1
        Btn_Cadastro_Un_Seccionador.Location = New System.Drawing.Point(353, 94)
        Btn_Cadastro_Un_Seccionador.Name = "Btn_Cadastro_Un_Seccionador"
        Btn_Cadastro_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Btn_Cadastro_Un_Seccionador.TabIndex = 37
        Btn_Cadastro_Un_Seccionador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Cadastro_Un_Seccionador, "Cadastro")
        Btn_Cadastro_Un_Seccionador.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ult_Regiao
        ' 
        Btn_Reg_Ult_Regiao.Image = My.Resources.Resources.seta_ultimo
        Btn_Reg_Ult_Regiao.Location = New System.Drawing.Point(330, 152)
        Btn_Reg_Ult_Regiao.Name = "Btn_Reg_Ult_Regiao"
        Btn_Reg_Ult_Regiao.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ult_Regiao.TabIndex = 56
        Btn_Reg_Ult_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ult_Regiao, "Último Registro")
        Btn_Reg_Ult_Regiao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ant_Un_Seccionador
        ' 
        Btn_Reg_Ant_Un_Seccionador.Image = My.Resources.Resources.seta_anterior
        Btn_Reg_Ant_Un_Seccionador.Location = New System.Drawing.Point(284, 94)
        Btn_Reg_Ant_Un_Seccionador.Name = "Btn_Reg_Ant_Un_Seccionador"
        Btn_Reg_Ant_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ant_Un_Seccionador.TabIndex = 34
        Btn_Reg_Ant_Un_Seccionador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ant_Un_Seccionador, "Registro Anterior")
        Btn_Reg_Ant_Un_Seccionador.UseVisualStyleBackColor = True

        ' 
        ' Btn_Localiza_Proprietario
        ' 
        Btn_Localiza_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Localiza_Proprietario.Image = My.Resources.Resources.search1
        Btn_Localiza_Proprietario.Location = New System.Drawing.Point(238, 123)
        Btn_Localiza_Proprietario.Name = "Btn_Localiza_Proprietario"
        Btn_Localiza_Proprietario.Size = New System.Drawing.Size(23, 23)
        Btn_Localiza_Proprietario.TabIndex = 42
        Btn_Localiza_Proprietario.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Proprietario, "Localiza")
        Btn_Localiza_Proprietario.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Prox_Un_Seccionador
        ' 
        Btn_Reg_Prox_Un_Seccionador.Image = My.Resources.Resources.seta_proximo
        Btn_Reg_Prox_Un_Seccionador.Location = New System.Drawing.Point(307, 94)
        Btn_Reg_Prox_Un_Seccionador.Name = "Btn_Reg_Prox_Un_Seccionador"
        Btn_Reg_Prox_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Prox_Un_Seccionador.TabIndex = 35
        Btn_Reg_Prox_Un_Seccionador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Prox_Un_Seccionador, "Próximo Registro")
        Btn_Reg_Prox_Un_Seccionador.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ult_Conjunto_Eletrico
        ' 
        Btn_Reg_Ult_Conjunto_Eletrico.Image = My.Resources.Resources.seta_ultimo
        Btn_Reg_Ult_Conjunto_Eletrico.Location = New System.Drawing.Point(330, 7)
        Btn_Reg_Ult_Conjunto_Eletrico.Name = "Btn_Reg_Ult_Conjunto_Eletrico"
        Btn_Reg_Ult_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ult_Conjunto_Eletrico.TabIndex = 6
        Btn_Reg_Ult_Conjunto_Eletrico.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ult_Conjunto_Eletrico, "Último Registro")
        Btn_Reg_Ult_Conjunto_Eletrico.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Pri_Un_Seccionador
        ' 
        Btn_Reg_Pri_Un_Seccionador.Image = My.Resources.Resources.seta_primeiro
        Btn_Reg_Pri_Un_Seccionador.Location = New System.Drawing.Point(261, 94)
        Btn_Reg_Pri_Un_Seccionador.Name = "Btn_Reg_Pri_Un_Seccionador"
        Btn_Reg_Pri_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Pri_Un_Seccionador.TabIndex = 33
        Btn_Reg_Pri_Un_Seccionador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Pri_Un_Seccionador, "Primeiro Registro")
        Btn_Reg_Pri_Un_Seccionador.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ult_Proprietario
        ' 
        Btn_Reg_Ult_Proprietario.Image = My.Resources.Resources.seta_ultimo
        Btn_Reg_Ult_Proprietario.Location = New System.Drawing.Point(330, 123)
        Btn_Reg_Ult_Proprietario.Name = "Btn_Reg_Ult_Proprietario"
        Btn_Reg_Ult_Proprietario.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ult_Proprietario.TabIndex = 46
        Btn_Reg_Ult_Proprietario.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ult_Proprietario, "Último Registro")
        Btn_Reg_Ult_Proprietario.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ult_Un_Seccionador
        ' 
        Btn_Reg_Ult_Un_Seccionador.Image = My.Resources.Resources.seta_ultimo
        Btn_Reg_Ult_Un_Seccionador.Location = New System.Drawing.Point(330, 94)
        Btn_Reg_Ult_Un_Seccionador.Name = "Btn_Reg_Ult_Un_Seccionador"
        Btn_Reg_Ult_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ult_Un_Seccionador.TabIndex = 36
        Btn_Reg_Ult_Un_Seccionador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ult_Un_Seccionador, "Último Registro")
        Btn_Reg_Ult_Un_Seccionador.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Pri_Proprietario
        ' 
        Btn_Reg_Pri_Proprietario.Image = My.Resources.Resources.seta_primeiro
        Btn_Reg_Pri_Proprietario.Location = New System.Drawing.Point(261, 123)
        Btn_Reg_Pri_Proprietario.Name = "Btn_Reg_Pri_Proprietario"
        Btn_Reg_Pri_Proprietario.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Pri_Proprietario.TabIndex = 43
        Btn_Reg_Pri_Proprietario.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Pri_Proprietario, "Primeiro Registro")
        Btn_Reg_Pri_Proprietario.UseVisualStyleBackColor = True

        ' 
        ' Btn_Cadastro_Regiao
        ' 
        Btn_Cadastro_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Cadastro_Regiao.Image = My.Resources.Resources.add1
        Btn_Cadastro_Regiao.Location = New System.Drawing.Point(353, 152)
        Btn_Cadastro_Regiao.Name = "Btn_Cadastro_Regiao"
        Btn_Cadastro_Regiao.Size = New System.Drawing.Size(23, 23)
        Btn_Cadastro_Regiao.TabIndex = 57
        Btn_Cadastro_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Cadastro_Regiao, "Cadastro")
        Btn_Cadastro_Regiao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Cadastro_Alimentador
        ' 
        Btn_Cadastro_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Cadastro_Alimentador.Image = My.Resources.Resources.add1
        Btn_Cadastro_Alimentador.Location = New System.Drawing.Point(353, 65)
        Btn_Cadastro_Alimentador.Name = "Btn_Cadastro_Alimentador"
        Btn_Cadastro_Alimentador.Size = New System.Drawing.Size(23, 23)
        Btn_Cadastro_Alimentador.TabIndex = 27
        Btn_Cadastro_Alimentador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Cadastro_Alimentador, "Cadastro")
        Btn_Cadastro_Alimentador.UseVisualStyleBackColor = True

        ' 
        ' Btn_Cadastro_Proprietario
        ' 
        Btn_Cadastro_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Cadastro_Proprietario.Image = My.Resources.Resources.add1
        Btn_Cadastro_Proprietario.Location = New System.Drawing.Point(353, 123)
        Btn_Cadastro_Proprietario.Name = "Btn_Cadastro_Proprietario"
        Btn_Cadastro_Proprietario.Size = New System.Drawing.Size(23, 23)
        Btn_Cadastro_Proprietario.TabIndex = 47
        Btn_Cadastro_Proprietario.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Cadastro_Proprietario, "Cadastro")
        Btn_Cadastro_Proprietario.UseVisualStyleBackColor = True

        ' 
        ' Btn_Localiza_Conjunto_Eletrico
        ' 
        Btn_Localiza_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Localiza_Conjunto_Eletrico.Image = My.Resources.Resources.search1
        Btn_Localiza_Conjunto_Eletrico.Location = New System.Drawing.Point(238, 7)
        Btn_Localiza_Conjunto_Eletrico.Name = "Btn_Localiza_Conjunto_Eletrico"
        Btn_Localiza_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Btn_Localiza_Conjunto_Eletrico.TabIndex = 2
        Btn_Localiza_Conjunto_Eletrico.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Conjunto_Eletrico, "Localiza")
        Btn_Localiza_Conjunto_Eletrico.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Prox_Proprietario
        ' 
        Btn_Reg_Prox_Proprietario.Image = My.Resources.Resources.seta_proximo
        Btn_Reg_Prox_Proprietario.Location = New System.Drawing.Point(307, 123)
        Btn_Reg_Prox_Proprietario.Name = "Btn_Reg_Prox_Proprietario"
        Btn_Reg_Prox_Proprietario.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Prox_Proprietario.TabIndex = 45
        Btn_Reg_Prox_Proprietario.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Prox_Proprietario, "Próximo Registro")
        Btn_Reg_Prox_Proprietario.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ant_Conjunto_Eletrico
        ' 
        Btn_Reg_Ant_Conjunto_Eletrico.Image = My.Resources.Resources.seta_anterior
        Btn_Reg_Ant_Conjunto_Eletrico.Location = New System.Drawing.Point(284, 7)
        Btn_Reg_Ant_Conjunto_Eletrico.Name = "Btn_Reg_Ant_Conjunto_Eletrico"
        Btn_Reg_Ant_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ant_Conjunto_Eletrico.TabIndex = 4
        Btn_Reg_Ant_Conjunto_Eletrico.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ant_Conjunto_Eletrico, "Registro Anterior")
        Btn_Reg_Ant_Conjunto_Eletrico.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ant_Proprietario
        ' 
        Btn_Reg_Ant_Proprietario.Image = My.Resources.Resources.seta_anterior
        Btn_Reg_Ant_Proprietario.Location = New System.Drawing.Point(284, 123)
        Btn_Reg_Ant_Proprietario.Name = "Btn_Reg_Ant_Proprietario"
        Btn_Reg_Ant_Proprietario.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ant_Proprietario.TabIndex = 44
        Btn_Reg_Ant_Proprietario.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ant_Proprietario, "Registro Anterior")
        Btn_Reg_Ant_Proprietario.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ant_Alimentador
        ' 
        Btn_Reg_Ant_Alimentador.Image = My.Resources.Resources.seta_anterior
        Btn_Reg_Ant_Alimentador.Location = New System.Drawing.Point(284, 65)
        Btn_Reg_Ant_Alimentador.Name = "Btn_Reg_Ant_Alimentador"
        Btn_Reg_Ant_Alimentador.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ant_Alimentador.TabIndex = 24
        Btn_Reg_Ant_Alimentador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ant_Alimentador, "Registro Anterior")
        Btn_Reg_Ant_Alimentador.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Prox_Conjunto_Eletrico
        ' 
        Btn_Reg_Prox_Conjunto_Eletrico.Image = My.Resources.Resources.seta_proximo
        Btn_Reg_Prox_Conjunto_Eletrico.Location = New System.Drawing.Point(307, 7)
        Btn_Reg_Prox_Conjunto_Eletrico.Name = "Btn_Reg_Prox_Conjunto_Eletrico"
        Btn_Reg_Prox_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Prox_Conjunto_Eletrico.TabIndex = 5
        Btn_Reg_Prox_Conjunto_Eletrico.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Prox_Conjunto_Eletrico, "Próximo Registro")
        Btn_Reg_Prox_Conjunto_Eletrico.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Pri_Regiao
        ' 
        Btn_Reg_Pri_Regiao.Image = My.Resources.Resources.seta_primeiro
        Btn_Reg_Pri_Regiao.Location = New System.Drawing.Point(261, 152)
        Btn_Reg_Pri_Regiao.Name = "Btn_Reg_Pri_Regiao"
        Btn_Reg_Pri_Regiao.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Pri_Regiao.TabIndex = 53
        Btn_Reg_Pri_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Pri_Regiao, "Primeiro Registro")
        Btn_Reg_Pri_Regiao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Cadastro_Conjunto_Eletrico
        ' 
        Btn_Cadastro_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Cadastro_Conjunto_Eletrico.Image = My.Resources.Resources.add1
        Btn_Cadastro_Conjunto_Eletrico.Location = New System.Drawing.Point(353, 7)
        Btn_Cadastro_Conjunto_Eletrico.Name = "Btn_Cadastro_Conjunto_Eletrico"
        Btn_Cadastro_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Btn_Cadastro_Conjunto_Eletrico.TabIndex = 7
        Btn_Cadastro_Conjunto_Eletrico.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Cadastro_Conjunto_Eletrico, "Cadastro")
        Btn_Cadastro_Conjunto_Eletrico.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ant_Regiao
        ' 
        Btn_Reg_Ant_Regiao.Image = My.Resources.Resources.seta_anterior
        Btn_Reg_Ant_Regiao.Location = New System.Drawing.Point(284, 152)
        Btn_Reg_Ant_Regiao.Name = "Btn_Reg_Ant_Regiao"
        Btn_Reg_Ant_Regiao.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ant_Regiao.TabIndex = 54
        Btn_Reg_Ant_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ant_Regiao, "Registro Anterior")
        Btn_Reg_Ant_Regiao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ult_Subestacao
        ' 
        Btn_Reg_Ult_Subestacao.Image = My.Resources.Resources.seta_ultimo
        Btn_Reg_Ult_Subestacao.Location = New System.Drawing.Point(330, 36)
        Btn_Reg_Ult_Subestacao.Name = "Btn_Reg_Ult_Subestacao"
        Btn_Reg_Ult_Subestacao.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ult_Subestacao.TabIndex = 16
        Btn_Reg_Ult_Subestacao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ult_Subestacao, "Último Registro")
        Btn_Reg_Ult_Subestacao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Prox_Regiao
        ' 
        Btn_Reg_Prox_Regiao.Image = My.Resources.Resources.seta_proximo
        Btn_Reg_Prox_Regiao.Location = New System.Drawing.Point(307, 152)
        Btn_Reg_Prox_Regiao.Name = "Btn_Reg_Prox_Regiao"
        Btn_Reg_Prox_Regiao.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Prox_Regiao.TabIndex = 55
        Btn_Reg_Prox_Regiao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Prox_Regiao, "Próximo Registro")
        Btn_Reg_Prox_Regiao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Pri_Conjunto_Eletrico
        ' 
        Btn_Reg_Pri_Conjunto_Eletrico.Image = My.Resources.Resources.seta_primeiro
        Btn_Reg_Pri_Conjunto_Eletrico.Location = New System.Drawing.Point(261, 7)
        Btn_Reg_Pri_Conjunto_Eletrico.Name = "Btn_Reg_Pri_Conjunto_Eletrico"
        Btn_Reg_Pri_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Pri_Conjunto_Eletrico.TabIndex = 3
        Btn_Reg_Pri_Conjunto_Eletrico.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Pri_Conjunto_Eletrico, "Primeiro Registro")
        Btn_Reg_Pri_Conjunto_Eletrico.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ult_Alimentador
        ' 
        Btn_Reg_Ult_Alimentador.Image = My.Resources.Resources.seta_ultimo
        Btn_Reg_Ult_Alimentador.Location = New System.Drawing.Point(330, 65)
        Btn_Reg_Ult_Alimentador.Name = "Btn_Reg_Ult_Alimentador"
        Btn_Reg_Ult_Alimentador.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Ult_Alimentador.TabIndex = 26
        Btn_Reg_Ult_Alimentador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Ult_Alimentador, "Último Registro")
        Btn_Reg_Ult_Alimentador.UseVisualStyleBackColor = True

        ' 
        ' Btn_Localiza_Alimentador
        ' 
        Btn_Localiza_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Localiza_Alimentador.Image = My.Resources.Resources.search1
        Btn_Localiza_Alimentador.Location = New System.Drawing.Point(238, 65)
        Btn_Localiza_Alimentador.Name = "Btn_Localiza_Alimentador"
        Btn_Localiza_Alimentador.Size = New System.Drawing.Size(23, 23)
        Btn_Localiza_Alimentador.TabIndex = 22
        Btn_Localiza_Alimentador.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Localiza_Alimentador, "Localiza")
        Btn_Localiza_Alimentador.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Pri_Subestacao
        ' 
        Btn_Reg_Pri_Subestacao.Image = My.Resources.Resources.seta_primeiro
        Btn_Reg_Pri_Subestacao.Location = New System.Drawing.Point(261, 36)
        Btn_Reg_Pri_Subestacao.Name = "Btn_Reg_Pri_Subestacao"
        Btn_Reg_Pri_Subestacao.Size = New System.Drawing.Size(23, 23)
        Btn_Reg_Pri_Subestacao.TabIndex = 13
        Btn_Reg_Pri_Subestacao.TabStop = False
        Ttp_TextoAjuda.SetToolTip(Btn_Reg_Pri_Subestacao, "Primeiro Registro")
        Btn_Reg_Pri_Subestacao.UseVisualStyleBackColor = True

        ' 
        ' Btn_Reg_Ant_Subestacao
        ' 
        Btn_Reg_Ant_Subestacao.Image = My.Resources.Resources.seta_anterior
        Btn_Reg_Ant_Subestacao.Location = New System.Drawing.Point(284, 36)

    End Sub
End Class
