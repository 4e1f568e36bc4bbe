Partial Class Frm_Cadastro_Un_Transformador

    '// Designer part: creates, names and places every control the class declares, in the layout and
    '// style of its sibling windows (toolbar, status bar, data group, tab pages and lookup blocks).
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '// Names one control, places it, gives it the next tab stop and adds it to its container. Lookup
    '// buttons get their sibling images and tips, lookup display boxes are read-only, Id boxes start at 0.
    Private Function Lay(Of T As Control)(ByVal c As T, ByVal p As Control, ByVal n As String, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer) As T
        c.Name = n
        c.TabIndex = p.Controls.Count
        If w = 0 Then c.AutoSize = True : c.Location = New Point(x, y) Else c.Bounds = New Rectangle(x, y, w, h)
        Dim b As Button = TryCast(c, Button), tb As TextBox = TryCast(c, TextBox)
        If b IsNot Nothing Then
            Dim tip As String = Nothing
            Select Case True
                Case n.StartsWith("Btn_Localiza_") : b.Image = My.Resources.Resources.search1 : tip = "Localiza"
                Case n.StartsWith("Btn_Reg_Pri_") : b.Image = My.Resources.Resources.seta_primeiro : tip = "Primeiro Registro"
                Case n.StartsWith("Btn_Reg_Ant_") : b.Image = My.Resources.Resources.seta_anterior : tip = "Registro Anterior"
                Case n.StartsWith("Btn_Reg_Prox_") : b.Image = My.Resources.Resources.seta_proximo : tip = "Próximo Registro"
                Case n.StartsWith("Btn_Reg_Ult_") : b.Image = My.Resources.Resources.seta_ultimo : tip = "Último Registro"
                Case n.StartsWith("Btn_Cadastro_") : b.Image = My.Resources.Resources.add1 : tip = "Cadastro"
            End Select
            If tip IsNot Nothing Then b.TabStop = False : b.UseVisualStyleBackColor = True : Ttp_TextoAjuda.SetToolTip(b, tip)
        ElseIf tb IsNot Nothing AndAlso (n.StartsWith("Txt_Sg_") OrElse n.StartsWith("Txt_Ds_") OrElse n.StartsWith("Txt_In_")) Then
            tb.ReadOnly = True : tb.BackColor = SystemColors.Control : tb.TabStop = False
        ElseIf tb IsNot Nothing AndAlso (n = "Txt_Id" OrElse n.StartsWith("Txt_Id_")) Then
            If tb.Text.Length = 0 Then tb.Text = "0"
            tb.TextAlign = HorizontalAlignment.Right : tb.MaxLength = 20
        End If
        p.Controls.Add(c)
        Return c
    End Function

    '// One toolbar button in the sibling style: image above its text.
    Private Function Tsb(ByVal n As String, ByVal text As String, ByVal img As Image) As ToolStripButton
        Return New ToolStripButton With {.Name = n, .Text = text, .Image = img, .ImageScaling = ToolStripItemImageScaling.None, .ImageTransparentColor = Color.Magenta, .TextImageRelation = TextImageRelation.ImageAboveText}
    End Function

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Ttp_TextoAjuda = New ToolTip(Me.components) With {.AutoPopDelay = 5000, .InitialDelay = 1000, .ReshowDelay = 500, .ShowAlways = True}
        Me.SuspendLayout()
        Me.Tsp_Barra_Opcoes_Tsb_Novo = Tsb("Tsp_Barra_Opcoes_Tsb_Novo", "&Novo", My.Resources.Resources.add)
        With Me.Tsp_Barra_Opcoes_Tsb_Novo : .ToolTipText = "Novo (Alt + N ou F2)" : End With
        Me.Tsp_Barra_Opcoes_Tsb_Salvar = Tsb("Tsp_Barra_Opcoes_Tsb_Salvar", "&Salvar", My.Resources.Resources.accept)
        With Me.Tsp_Barra_Opcoes_Tsb_Salvar : .ToolTipText = "Salvar (Alt + S ou F6)" : .Enabled = False : End With
        Me.Tsp_Barra_Opcoes_Tsb_Excluir = Tsb("Tsp_Barra_Opcoes_Tsb_Excluir", "&Excluir", My.Resources.Resources.remove)
        With Me.Tsp_Barra_Opcoes_Tsb_Excluir : .ToolTipText = "Excluir (Alt + E ou F8)" : .Enabled = False : End With
        Me.Tsp_Barra_Opcoes_Tss_Separator1 = New ToolStripSeparator With {.Name = "Tsp_Barra_Opcoes_Tss_Separator1"}
        Me.Tsp_Barra_Opcoes_Tsb_Localizar = Tsb("Tsp_Barra_Opcoes_Tsb_Localizar", "&Localizar", My.Resources.Resources.search)
        With Me.Tsp_Barra_Opcoes_Tsb_Localizar : .ToolTipText = "Localizar (Alt + L ou F3)" : End With
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir = Tsb("Tsp_Barra_Opcoes_Tsb_Imprimir", "&Imprimir", My.Resources.Resources.Impressora32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Imprimir : .ToolTipText = "Imprimir (Alt + I ou F7)" : End With
        Me.Tsp_Barra_Opcoes_Tss_Separator2 = New ToolStripSeparator With {.Name = "Tsp_Barra_Opcoes_Tss_Separator2"}
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro = Tsb("Tsp_Barra_Opcoes_Tsb_Primeiro", "P&rimeiro", My.Resources.Resources.seta_primeiro32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Primeiro : .ToolTipText = "Primeiro (CTRL + Seta Cima)" : .DisplayStyle = ToolStripItemDisplayStyle.Image : End With
        Me.Tsp_Barra_Opcoes_Tsb_Anterior = Tsb("Tsp_Barra_Opcoes_Tsb_Anterior", "&Anterior", My.Resources.Resources.seta_anterior32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Anterior : .ToolTipText = "Anterior (CTRL + Seta Esqueda)" : .DisplayStyle = ToolStripItemDisplayStyle.Image : End With
        Me.Tsp_Barra_Opcoes_Tsb_Proximo = Tsb("Tsp_Barra_Opcoes_Tsb_Proximo", "Pró&ximo", My.Resources.Resources.seta_proximo32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Proximo : .ToolTipText = "Próximo (CTRL + Seta Direita)" : .DisplayStyle = ToolStripItemDisplayStyle.Image : End With
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo = Tsb("Tsp_Barra_Opcoes_Tsb_Ultimo", "Úl&timo", My.Resources.Resources.seta_ultimo32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Ultimo : .ToolTipText = "Último (CTRL + Seta Baixo)" : .DisplayStyle = ToolStripItemDisplayStyle.Image : End With
        Me.Tsp_Barra_Opcoes_Tss_Separator3 = New ToolStripSeparator With {.Name = "Tsp_Barra_Opcoes_Tss_Separator3"}
        Me.Tsp_Barra_Opcoes_Tsb_Eq_Transformador = Tsb("Tsp_Barra_Opcoes_Tsb_Eq_Transformador", "Equipamento", My.Resources.Resources.Un_Transformador32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Eq_Transformador : .ToolTipText = "Equipamentos" : End With
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor = Tsb("Tsp_Barra_Opcoes_Tsb_Un_Consumidor", "Cons.", My.Resources.Resources.consumidor32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor : .ToolTipText = "Consumidores" : End With
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao = Tsb("Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao", "I.P.", My.Resources.Resources.iluminacao32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao : .ToolTipText = "Ponto de Iluminação" : End With
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao = Tsb("Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao", "B.T.", My.Resources.Resources.seg_bt32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao : .ToolTipText = "Segmento Baixa Tensão" : End With
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar = Tsb("Tsp_Barra_Opcoes_Tsb_Atualizar", "&Atualizar", My.Resources.Resources.Refresh32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Atualizar : .ToolTipText = "Atualizar (Alt + A ou F5)" : .Alignment = ToolStripItemAlignment.Right : End With
        Me.Tsp_Barra_Opcoes_Tss_Separator5 = New ToolStripSeparator With {.Name = "Tsp_Barra_Opcoes_Tss_Separator5"}
        Me.Tsp_Barra_Opcoes_Tss_Separator6 = New ToolStripSeparator With {.Name = "Tsp_Barra_Opcoes_Tss_Separator6"}
        Me.Tsp_Barra_Opcoes_Tsb_Eq_Seccionador = Tsb("Tsp_Barra_Opcoes_Tsb_Eq_Seccionador", "Equipamentos", My.Resources.Resources.Un_Seccionador32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Eq_Seccionador : .ToolTipText = "Equipamentos" : End With
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = Tsb("Tsp_Barra_Opcoes_Tsb_Fechar", "&Fechar", My.Resources.Resources.home)
        With Me.Tsp_Barra_Opcoes_Tsb_Fechar : .ToolTipText = "Fechar (Alt + F ou ESC)" : .Alignment = ToolStripItemAlignment.Right : End With
        Me.Tsp_Barra_Opcoes_Tss_Separator4 = New ToolStripSeparator With {.Name = "Tsp_Barra_Opcoes_Tss_Separator4", .Alignment = ToolStripItemAlignment.Right}
        Me.Tsp_Barra_Opcoes_Tsb_Padrao = Tsb("Tsp_Barra_Opcoes_Tsb_Padrao", "Padrão", My.Resources.Resources.start32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Padrao : .ToolTipText = "Padrão  (Alt + P ou F10)" : .Alignment = ToolStripItemAlignment.Right : End With
        Me.Tsp_Barra_Opcoes = New ToolStrip With {.Name = "Tsp_Barra_Opcoes", .GripStyle = ToolStripGripStyle.Hidden, .ImageScalingSize = New Size(32, 32), .Padding = New Padding(2, 0, 2, 0), .TabIndex = 0}
        Me.Tsp_Barra_Opcoes.Items.AddRange(New ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Eq_Transformador, Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor, Me.Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao, Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao, Me.Tsp_Barra_Opcoes_Tsb_Atualizar, Me.Tsp_Barra_Opcoes_Tss_Separator5, Me.Tsp_Barra_Opcoes_Tss_Separator6, Me.Tsp_Barra_Opcoes_Tsb_Eq_Seccionador, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao})
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New ToolStripStatusLabel With {.Name = "Sts_Barra_Situacao_Tssl_Data_Cadastro", .Text = "Cadastrado em:__/__/____"}
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New ToolStripStatusLabel With {.Name = "Sts_Barra_Situacao_Tssl_Ultima_Movimentacao", .Text = "Última Movimentação:"}
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New ToolStripStatusLabel With {.Name = "Sts_Barra_Situacao_Tssl_Usuario_Data", .Text = ""}
        Me.Sts_Barra_Situacao = New StatusStrip With {.Name = "Sts_Barra_Situacao"}
        Me.Sts_Barra_Situacao.Items.AddRange(New ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Tsp_Un_Consumidor_Tsb_Carrega = New ToolStripButton With {.Name = "Tsp_Un_Consumidor_Tsb_Carrega", .Text = "Carg.", .Image = My.Resources.Resources._22}
        Me.Tsp_Un_Consumidor_Tsb_Imprime = New ToolStripButton With {.Name = "Tsp_Un_Consumidor_Tsb_Imprime", .Text = "Imp.", .Image = My.Resources.Resources.Impressora16x16}
        Me.Tsp_Un_Consumidor_Tsb_Exporta = New ToolStripButton With {.Name = "Tsp_Un_Consumidor_Tsb_Exporta", .Text = "Exp.", .Image = My.Resources.Resources.Excel16x16}
        Me.Gbx_Dados = Lay(New GroupBox With {.TabStop = False, .Text = "Dados da Unidade Transformadora"}, Me, "Gbx_Dados", 9, 57, 955, 109)
        Me.Lbl_Id = Lay(New Label With {.Text = "Código:"}, Me.Gbx_Dados, "Lbl_Id", 6, 24, 0, 15)
        Me.Txt_Id = Lay(New TextBox, Me.Gbx_Dados, "Txt_Id", 73, 20, 130, 23)
        Me.Lbl_Instalacao = Lay(New Label With {.Text = "Instalação:"}, Me.Gbx_Dados, "Lbl_Instalacao", 215, 24, 0, 15)
        Me.Txt_Instalacao = Lay(New TextBox With {.CharacterCasing = CharacterCasing.Upper, .MaxLength = 10}, Me.Gbx_Dados, "Txt_Instalacao", 293, 20, 77, 23)
        Me.Chk_Banco_Transformador = Lay(New CheckBox With {.Text = "Banco:", .CheckAlign = ContentAlignment.MiddleRight, .UseVisualStyleBackColor = True}, Me.Gbx_Dados, "Chk_Banco_Transformador", 382, 22, 0, 19)
        Me.Chk_MRT = Lay(New CheckBox With {.Text = "MRT:", .CheckAlign = ContentAlignment.MiddleRight, .UseVisualStyleBackColor = True}, Me.Gbx_Dados, "Chk_MRT", 452, 22, 0, 19)
        Me.Chk_Cia = Lay(New CheckBox With {.Text = "Cia:", .CheckAlign = ContentAlignment.MiddleRight, .UseVisualStyleBackColor = True}, Me.Gbx_Dados, "Chk_Cia", 509, 22, 0, 19)
        Me.Chk_Corta_Circuito = Lay(New CheckBox With {.Text = "Corta Circuito:", .CheckAlign = ContentAlignment.MiddleRight, .UseVisualStyleBackColor = True}, Me.Gbx_Dados, "Chk_Corta_Circuito", 566, 22, 0, 19)
        Me.Chk_Ativo = Lay(New CheckBox With {.CheckAlign = ContentAlignment.MiddleRight, .Checked = True, .CheckState = CheckState.Checked, .Enabled = False, .TabStop = False, .Text = "Ativo:", .UseVisualStyleBackColor = True}, Me.Gbx_Dados, "Chk_Ativo", 885, 22, 0, 19)
        Me.Lbl_Descricao = Lay(New Label With {.Text = "Descrição:"}, Me.Gbx_Dados, "Lbl_Descricao", 6, 53, 0, 15)
        Me.Txt_Descricao = Lay(New TextBox With {.MaxLength = 255}, Me.Gbx_Dados, "Txt_Descricao", 78, 49, 869, 23)
        Me.Lbl_Distribuidora = Lay(New Label With {.Text = "Distrib.:"}, Me.Gbx_Dados, "Lbl_Distribuidora", 6, 82, 0, 15)
        Me.Txt_Id_Distribuidora = Lay(New TextBox With {.ReadOnly = True, .TabStop = False}, Me.Gbx_Dados, "Txt_Id_Distribuidora", 73, 78, 68, 23)
        Me.Txt_Id_Distribuidora.TextAlign = HorizontalAlignment.Center
        Me.Txt_Sg_Distribuidora = Lay(New TextBox With {.MaxLength = 30}, Me.Gbx_Dados, "Txt_Sg_Distribuidora", 153, 78, 163, 23)
        Me.Txt_Ds_Distribuidora = Lay(New TextBox With {.MaxLength = 255}, Me.Gbx_Dados, "Txt_Ds_Distribuidora", 328, 78, 619, 23)
        Me.Tcl_Dados = Lay(New TabControl With {.SelectedIndex = 0}, Me, "Tcl_Dados", 9, 172, 955, 271)
        Me.Tcl_Dados_Tpg_Principal = Lay(New TabPage With {.BackColor = SystemColors.Control, .Text = "Dados"}, Me.Tcl_Dados, "Tcl_Dados_Tpg_Principal", 4, 24, 947, 243)
        Me.Lbl_Tipo_Unidade_Transformador = Lay(New Label With {.Text = "Unid.Transf.:"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Tipo_Unidade_Transformador", 7, 11, 0, 15)
        Me.Txt_Id_Tipo_Unidade_Transformador = Lay(New TextBox, Me.Tcl_Dados_Tpg_Principal, "Txt_Id_Tipo_Unidade_Transformador", 104, 7, 130, 23)
        Me.Btn_Localiza_Tipo_Unidade_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Localiza_Tipo_Unidade_Transformador", 238, 7, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Unidade_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Pri_Tipo_Unidade_Transformador", 261, 7, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Unidade_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ant_Tipo_Unidade_Transformador", 284, 7, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Unidade_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Prox_Tipo_Unidade_Transformador", 307, 7, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Unidade_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ult_Tipo_Unidade_Transformador", 330, 7, 23, 23)
        Me.Btn_Cadastro_Tipo_Unidade_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Cadastro_Tipo_Unidade_Transformador", 353, 7, 23, 23)
        Me.Txt_Sg_Tipo_Unidade_Transformador = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Principal, "Txt_Sg_Tipo_Unidade_Transformador", 380, 7, 101, 23)
        Me.Txt_Ds_Tipo_Unidade_Transformador = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Principal, "Txt_Ds_Tipo_Unidade_Transformador", 487, 7, 452, 23)
        Me.Lbl_Tipo_Transformador = Lay(New Label With {.Text = "Transformador:"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Tipo_Transformador", 7, 40, 0, 15)
        Me.Txt_Id_Tipo_Transformador = Lay(New TextBox, Me.Tcl_Dados_Tpg_Principal, "Txt_Id_Tipo_Transformador", 104, 36, 130, 23)
        Me.Btn_Localiza_Tipo_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Localiza_Tipo_Transformador", 238, 36, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Pri_Tipo_Transformador", 261, 36, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ant_Tipo_Transformador", 284, 36, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Prox_Tipo_Transformador", 307, 36, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ult_Tipo_Transformador", 330, 36, 23, 23)
        Me.Btn_Cadastro_Tipo_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Cadastro_Tipo_Transformador", 353, 36, 23, 23)
        Me.Txt_Sg_Tipo_Transformador = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Principal, "Txt_Sg_Tipo_Transformador", 380, 36, 33, 23)
        Me.Txt_Ds_Tipo_Transformador = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Principal, "Txt_Ds_Tipo_Transformador", 419, 36, 520, 23)
        Me.Lbl_Tipo_Posto_Transformacao = Lay(New Label With {.Text = "Posto:"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Tipo_Posto_Transformacao", 7, 69, 0, 15)
        Me.Txt_Id_Tipo_Posto_Transformacao = Lay(New TextBox, Me.Tcl_Dados_Tpg_Principal, "Txt_Id_Tipo_Posto_Transformacao", 104, 65, 130, 23)
        Me.Btn_Localiza_Tipo_Posto_Transformacao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Localiza_Tipo_Posto_Transformacao", 238, 65, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Posto_Transformacao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Pri_Tipo_Posto_Transformacao", 261, 65, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Posto_Transformacao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ant_Tipo_Posto_Transformacao", 284, 65, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Posto_Transformacao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Prox_Tipo_Posto_Transformacao", 307, 65, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Posto_Transformacao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ult_Tipo_Posto_Transformacao", 330, 65, 23, 23)
        Me.Btn_Cadastro_Tipo_Posto_Transformacao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Cadastro_Tipo_Posto_Transformacao", 353, 65, 23, 23)
        Me.Txt_Sg_Tipo_Posto_Transformacao = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Principal, "Txt_Sg_Tipo_Posto_Transformacao", 380, 65, 101, 23)
        Me.Txt_Ds_Tipo_Posto_Transformacao = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Principal, "Txt_Ds_Tipo_Posto_Transformacao", 487, 65, 452, 23)
        Me.Lbl_Tipo_Potencia_Aparente = Lay(New Label With {.Text = "Pot.Nominal:"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Tipo_Potencia_Aparente", 7, 98, 0, 15)
        Me.Txt_Id_Tipo_Potencia_Aparente = Lay(New TextBox, Me.Tcl_Dados_Tpg_Principal, "Txt_Id_Tipo_Potencia_Aparente", 104, 94, 130, 23)
        Me.Btn_Localiza_Tipo_Potencia_Aparente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Localiza_Tipo_Potencia_Aparente", 238, 94, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Potencia_Aparente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Pri_Tipo_Potencia_Aparente", 261, 94, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Potencia_Aparente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ant_Tipo_Potencia_Aparente", 284, 94, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Potencia_Aparente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Prox_Tipo_Potencia_Aparente", 307, 94, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Potencia_Aparente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ult_Tipo_Potencia_Aparente", 330, 94, 23, 23)
        Me.Btn_Cadastro_Tipo_Potencia_Aparente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Cadastro_Tipo_Potencia_Aparente", 353, 94, 23, 23)
        Me.Txt_Vl_Tipo_Potencia_Aparente = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Right, .ReadOnly = True, .BackColor = SystemColors.Control, .TabStop = False}, Me.Tcl_Dados_Tpg_Principal, "Txt_Vl_Tipo_Potencia_Aparente", 380, 94, 101, 23)
        Me.Txt_Ds_Tipo_Potencia_Aparente = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Principal, "Txt_Ds_Tipo_Potencia_Aparente", 487, 94, 452, 23)
        Me.Lbl_Tipo_Unidade = Lay(New Label With {.Text = "Tipo Unidade:"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Tipo_Unidade", 7, 127, 0, 15)
        Me.Txt_Id_Tipo_Unidade = Lay(New TextBox, Me.Tcl_Dados_Tpg_Principal, "Txt_Id_Tipo_Unidade", 104, 123, 130, 23)
        Me.Btn_Localiza_Tipo_Unidade = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Localiza_Tipo_Unidade", 238, 123, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Unidade = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Pri_Tipo_Unidade", 261, 123, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Unidade = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ant_Tipo_Unidade", 284, 123, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Unidade = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Prox_Tipo_Unidade", 307, 123, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Unidade = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ult_Tipo_Unidade", 330, 123, 23, 23)
        Me.Btn_Cadastro_Tipo_Unidade = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Cadastro_Tipo_Unidade", 353, 123, 23, 23)
        Me.Txt_Sg_Tipo_Unidade = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Principal, "Txt_Sg_Tipo_Unidade", 380, 123, 101, 23)
        Me.Txt_Ds_Tipo_Unidade = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Principal, "Txt_Ds_Tipo_Unidade", 487, 123, 452, 23)
        Me.Lbl_Situacao_Un_Transformador = Lay(New Label With {.Text = "Situação:"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Situacao_Un_Transformador", 7, 156, 0, 15)
        Me.Txt_Id_Situacao_Un_Transformador = Lay(New TextBox, Me.Tcl_Dados_Tpg_Principal, "Txt_Id_Situacao_Un_Transformador", 104, 152, 130, 23)
        Me.Btn_Localiza_Situacao_Un_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Localiza_Situacao_Un_Transformador", 238, 152, 23, 23)
        Me.Btn_Reg_Pri_Situacao_Un_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Pri_Situacao_Un_Transformador", 261, 152, 23, 23)
        Me.Btn_Reg_Ant_Situacao_Un_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ant_Situacao_Un_Transformador", 284, 152, 23, 23)
        Me.Btn_Reg_Prox_Situacao_Un_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Prox_Situacao_Un_Transformador", 307, 152, 23, 23)
        Me.Btn_Reg_Ult_Situacao_Un_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ult_Situacao_Un_Transformador", 330, 152, 23, 23)
        Me.Btn_Cadastro_Situacao_Un_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Cadastro_Situacao_Un_Transformador", 353, 152, 23, 23)
        Me.Txt_Sg_Situacao_Un_Transformador = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Principal, "Txt_Sg_Situacao_Un_Transformador", 380, 152, 101, 23)
        Me.Txt_Ds_Situacao_Un_Transformador = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Principal, "Txt_Ds_Situacao_Un_Transformador", 487, 152, 452, 23)
        Me.Lbl_Tipo_Configuracao_Circuito = Lay(New Label With {.Text = "Config.Circuito:"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Tipo_Configuracao_Circuito", 7, 185, 0, 15)
        Me.Txt_Id_Tipo_Configuracao_Circuito = Lay(New TextBox, Me.Tcl_Dados_Tpg_Principal, "Txt_Id_Tipo_Configuracao_Circuito", 104, 181, 130, 23)
        Me.Btn_Localiza_Tipo_Configuracao_Circuito = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Localiza_Tipo_Configuracao_Circuito", 238, 181, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Configuracao_Circuito = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Pri_Tipo_Configuracao_Circuito", 261, 181, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Configuracao_Circuito = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ant_Tipo_Configuracao_Circuito", 284, 181, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Configuracao_Circuito = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Prox_Tipo_Configuracao_Circuito", 307, 181, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Configuracao_Circuito = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ult_Tipo_Configuracao_Circuito", 330, 181, 23, 23)
        Me.Btn_Cadastro_Tipo_Configuracao_Circuito = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Cadastro_Tipo_Configuracao_Circuito", 353, 181, 23, 23)
        Me.Txt_Sg_Tipo_Configuracao_Circuito = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Principal, "Txt_Sg_Tipo_Configuracao_Circuito", 380, 181, 101, 23)
        Me.Txt_Ds_Tipo_Configuracao_Circuito = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Principal, "Txt_Ds_Tipo_Configuracao_Circuito", 487, 181, 452, 23)
        Me.Lbl_Nr_Placa = Lay(New Label With {.Text = "Número Placa:"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Nr_Placa", 7, 214, 0, 15)
        Me.Txt_Nr_Placa = Lay(New TextBox With {.MaxLength = 10, .TextAlign = HorizontalAlignment.Right}, Me.Tcl_Dados_Tpg_Principal, "Txt_Nr_Placa", 104, 210, 130, 23)
        Me.Lbl_Dt_Instalacao = Lay(New Label With {.Text = "Instalado em:"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Dt_Instalacao", 246, 214, 0, 15)
        Me.Dtp_Dt_Instalacao = Lay(New DateTimePicker With {.Format = DateTimePickerFormat.[Short]}, Me.Tcl_Dados_Tpg_Principal, "Dtp_Dt_Instalacao", 337, 210, 95, 23)
        Me.Lbl_Dt_Desativacao = Lay(New Label With {.Text = "Desativação:"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Dt_Desativacao", 444, 214, 0, 15)
        Me.Dtp_Dt_Desativacao = Lay(New DateTimePicker With {.Format = DateTimePickerFormat.[Short], .Enabled = False}, Me.Tcl_Dados_Tpg_Principal, "Dtp_Dt_Desativacao", 528, 210, 95, 23)
        Me.Lbl_Qt_Fases = Lay(New Label With {.Text = "Qtd.Fases:"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Qt_Fases", 635, 214, 0, 15)
        Me.Txt_Qt_Fases = Lay(New TextBox With {.MaxLength = 1, .Text = "0", .TextAlign = HorizontalAlignment.Right, .ReadOnly = True, .TabStop = False}, Me.Tcl_Dados_Tpg_Principal, "Txt_Qt_Fases", 707, 210, 76, 23)
        Me.Tcl_Dados_Tpg_Outros = Lay(New TabPage With {.BackColor = SystemColors.Control, .Text = "Outros"}, Me.Tcl_Dados, "Tcl_Dados_Tpg_Outros", 4, 24, 947, 243)
        Me.Lbl_Tipo_Ligacao_Interna_Transformador = Lay(New Label With {.Text = "Lig.Interna:"}, Me.Tcl_Dados_Tpg_Outros, "Lbl_Tipo_Ligacao_Interna_Transformador", 7, 11, 0, 15)
        Me.Txt_Id_Tipo_Ligacao_Interna_Transformador = Lay(New TextBox, Me.Tcl_Dados_Tpg_Outros, "Txt_Id_Tipo_Ligacao_Interna_Transformador", 104, 7, 130, 23)
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Localiza_Tipo_Ligacao_Interna_Transformador", 238, 7, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Pri_Tipo_Ligacao_Interna_Transformador", 261, 7, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador", 284, 7, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Prox_Tipo_Ligacao_Interna_Transformador", 307, 7, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Ult_Tipo_Ligacao_Interna_Transformador", 330, 7, 23, 23)
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Transformador = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Cadastro_Tipo_Ligacao_Interna_Transformador", 353, 7, 23, 23)
        Me.Txt_Sg_Tipo_Ligacao_Interna_Transformador = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Outros, "Txt_Sg_Tipo_Ligacao_Interna_Transformador", 380, 7, 101, 23)
        Me.Txt_Ds_Tipo_Ligacao_Interna_Transformador = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Outros, "Txt_Ds_Tipo_Ligacao_Interna_Transformador", 487, 7, 252, 23)
        Me.Lbl_Tipo_Fase_Conexao_Primaria = Lay(New Label With {.Text = "Fase Primária:"}, Me.Tcl_Dados_Tpg_Outros, "Lbl_Tipo_Fase_Conexao_Primaria", 7, 40, 0, 15)
        Me.Txt_Id_Tipo_Fase_Conexao_Primaria = Lay(New TextBox, Me.Tcl_Dados_Tpg_Outros, "Txt_Id_Tipo_Fase_Conexao_Primaria", 104, 36, 130, 23)
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Localiza_Tipo_Fase_Conexao_Primaria", 238, 36, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria", 261, 36, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria", 284, 36, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria", 307, 36, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria", 330, 36, 23, 23)
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Cadastro_Tipo_Fase_Conexao_Primaria", 353, 36, 23, 23)
        Me.Txt_Sg_Tipo_Fase_Conexao_Primaria = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Outros, "Txt_Sg_Tipo_Fase_Conexao_Primaria", 380, 36, 48, 23)
        Me.Txt_Ds_Tipo_Fase_Conexao_Primaria = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Outros, "Txt_Ds_Tipo_Fase_Conexao_Primaria", 434, 36, 305, 23)
        Me.Lbl_Tipo_Fase_Conexao_Secundaria = Lay(New Label With {.Text = "Fase Secund.:"}, Me.Tcl_Dados_Tpg_Outros, "Lbl_Tipo_Fase_Conexao_Secundaria", 7, 69, 0, 15)
        Me.Txt_Id_Tipo_Fase_Conexao_Secundaria = Lay(New TextBox, Me.Tcl_Dados_Tpg_Outros, "Txt_Id_Tipo_Fase_Conexao_Secundaria", 104, 65, 130, 23)
        Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Localiza_Tipo_Fase_Conexao_Secundaria", 238, 65, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria", 261, 65, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria", 284, 65, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria", 307, 65, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria", 330, 65, 23, 23)
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Secundaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Cadastro_Tipo_Fase_Conexao_Secundaria", 353, 65, 23, 23)
        Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Outros, "Txt_Sg_Tipo_Fase_Conexao_Secundaria", 380, 65, 48, 23)
        Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Outros, "Txt_Ds_Tipo_Fase_Conexao_Secundaria", 434, 65, 305, 23)
        Me.Lbl_Tipo_Fase_Conexao_Terciaria = Lay(New Label With {.Text = "Fase Terciária:"}, Me.Tcl_Dados_Tpg_Outros, "Lbl_Tipo_Fase_Conexao_Terciaria", 7, 98, 0, 15)
        Me.Txt_Id_Tipo_Fase_Conexao_Terciaria = Lay(New TextBox, Me.Tcl_Dados_Tpg_Outros, "Txt_Id_Tipo_Fase_Conexao_Terciaria", 104, 94, 130, 23)
        Me.Btn_Localiza_Tipo_Fase_Conexao_Terciaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Localiza_Tipo_Fase_Conexao_Terciaria", 238, 94, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria", 261, 94, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria", 284, 94, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria", 307, 94, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Terciaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Ult_Tipo_Fase_Conexao_Terciaria", 330, 94, 23, 23)
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Terciaria = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Cadastro_Tipo_Fase_Conexao_Terciaria", 353, 94, 23, 23)
        Me.Txt_Sg_Tipo_Fase_Conexao_Terciaria = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Outros, "Txt_Sg_Tipo_Fase_Conexao_Terciaria", 380, 94, 48, 23)
        Me.Txt_Ds_Tipo_Fase_Conexao_Terciaria = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Outros, "Txt_Ds_Tipo_Fase_Conexao_Terciaria", 434, 94, 305, 23)
        Me.Lbl_Tipo_Corrente = Lay(New Label With {.Text = "Cor. Nom.(A):"}, Me.Tcl_Dados_Tpg_Outros, "Lbl_Tipo_Corrente", 7, 127, 0, 15)
        Me.Txt_Id_Tipo_Corrente = Lay(New TextBox, Me.Tcl_Dados_Tpg_Outros, "Txt_Id_Tipo_Corrente", 104, 123, 130, 23)
        Me.Btn_Localiza_Tipo_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Localiza_Tipo_Corrente", 238, 123, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Pri_Tipo_Corrente", 261, 123, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Ant_Tipo_Corrente", 284, 123, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Prox_Tipo_Corrente", 307, 123, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Ult_Tipo_Corrente", 330, 123, 23, 23)
        Me.Btn_Cadastro_Tipo_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Cadastro_Tipo_Corrente", 353, 123, 23, 23)
        Me.Txt_Vl_Tipo_Corrente = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Right, .ReadOnly = True, .BackColor = SystemColors.Control, .TabStop = False}, Me.Tcl_Dados_Tpg_Outros, "Txt_Vl_Tipo_Corrente", 380, 123, 101, 23)
        Me.Txt_Ds_Tipo_Corrente = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Outros, "Txt_Ds_Tipo_Corrente", 487, 123, 252, 23)
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel = Lay(New Label With {.Text = "Elo Fusível:"}, Me.Tcl_Dados_Tpg_Outros, "Lbl_Tipo_Capacidade_Elo_Fusivel", 7, 156, 0, 15)
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel = Lay(New TextBox, Me.Tcl_Dados_Tpg_Outros, "Txt_Id_Tipo_Capacidade_Elo_Fusivel", 104, 152, 130, 23)
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Localiza_Tipo_Capacidade_Elo_Fusivel", 238, 152, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel", 261, 152, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel", 284, 152, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel", 307, 152, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel", 330, 152, 23, 23)
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel", 353, 152, 23, 23)
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Outros, "Txt_Sg_Tipo_Capacidade_Elo_Fusivel", 380, 152, 61, 23)
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Outros, "Txt_Ds_Tipo_Capacidade_Elo_Fusivel", 447, 152, 292, 23)
        Me.Lbl_Interrupcao_Assimetrica = Lay(New Label With {.Text = "Int.Assimétrica:"}, Me.Tcl_Dados_Tpg_Outros, "Lbl_Interrupcao_Assimetrica", 7, 185, 0, 15)
        Me.Txt_Id_Interrupcao_Assimetrica = Lay(New TextBox, Me.Tcl_Dados_Tpg_Outros, "Txt_Id_Interrupcao_Assimetrica", 104, 181, 130, 23)
        Me.Btn_Localiza_Interrupcao_Assimetrica = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Localiza_Interrupcao_Assimetrica", 238, 181, 23, 23)
        Me.Btn_Reg_Pri_Interrupcao_Assimetrica = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Pri_Interrupcao_Assimetrica", 261, 181, 23, 23)
        Me.Btn_Reg_Ant_Interrupcao_Assimetrica = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Ant_Interrupcao_Assimetrica", 284, 181, 23, 23)
        Me.Btn_Reg_Prox_Interrupcao_Assimetrica = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Prox_Interrupcao_Assimetrica", 307, 181, 23, 23)
        Me.Btn_Reg_Ult_Interrupcao_Assimetrica = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Reg_Ult_Interrupcao_Assimetrica", 330, 181, 23, 23)
        Me.Btn_Cadastro_Interrupcao_Assimetrica = Lay(New Button, Me.Tcl_Dados_Tpg_Outros, "Btn_Cadastro_Interrupcao_Assimetrica", 353, 181, 23, 23)
        Me.Txt_Vl_Interrupcao_Assimetrica = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Right, .ReadOnly = True, .BackColor = SystemColors.Control, .TabStop = False}, Me.Tcl_Dados_Tpg_Outros, "Txt_Vl_Interrupcao_Assimetrica", 380, 181, 101, 23)
        Me.Txt_Ds_Interrupcao_Assimetrica = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Outros, "Txt_Ds_Interrupcao_Assimetrica", 487, 181, 252, 23)
        Me.Pbx_Esquema = Lay(New PictureBox With {.BorderStyle = BorderStyle.FixedSingle, .SizeMode = PictureBoxSizeMode.Zoom}, Me.Tcl_Dados_Tpg_Outros, "Pbx_Esquema", 747, 7, 192, 196)
        Me.Tcl_Dados_Tpg_Localizacao = Lay(New TabPage With {.BackColor = SystemColors.Control, .Text = "Localização"}, Me.Tcl_Dados, "Tcl_Dados_Tpg_Localizacao", 4, 24, 947, 243)
        Me.Lbl_Conjunto = Lay(New Label With {.Text = "Conjunto:"}, Me.Tcl_Dados_Tpg_Localizacao, "Lbl_Conjunto", 7, 11, 0, 15)
        Me.Txt_Id_Conjunto_Eletrico = Lay(New TextBox, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Id_Conjunto_Eletrico", 104, 7, 130, 23)
        Me.Btn_Localiza_Conjunto_Eletrico = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Localiza_Conjunto_Eletrico", 238, 7, 23, 23)
        Me.Btn_Reg_Pri_Conjunto_Eletrico = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Pri_Conjunto_Eletrico", 261, 7, 23, 23)
        Me.Btn_Reg_Ant_Conjunto_Eletrico = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ant_Conjunto_Eletrico", 284, 7, 23, 23)
        Me.Btn_Reg_Prox_Conjunto_Eletrico = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Prox_Conjunto_Eletrico", 307, 7, 23, 23)
        Me.Btn_Reg_Ult_Conjunto_Eletrico = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ult_Conjunto_Eletrico", 330, 7, 23, 23)
        Me.Btn_Cadastro_Conjunto_Eletrico = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Cadastro_Conjunto_Eletrico", 353, 7, 23, 23)
        Me.Txt_Sg_Conjunto_Eletrico = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Sg_Conjunto_Eletrico", 380, 7, 101, 23)
        Me.Txt_Ds_Conjunto_Eletrico = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Ds_Conjunto_Eletrico", 487, 7, 452, 23)
        Me.Lbl_Subestacao = Lay(New Label With {.Text = "Subestação:"}, Me.Tcl_Dados_Tpg_Localizacao, "Lbl_Subestacao", 7, 40, 0, 15)
        Me.Txt_Id_Subestacao = Lay(New TextBox, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Id_Subestacao", 104, 36, 130, 23)
        Me.Btn_Localiza_Subestacao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Localiza_Subestacao", 238, 36, 23, 23)
        Me.Btn_Reg_Pri_Subestacao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Pri_Subestacao", 261, 36, 23, 23)
        Me.Btn_Reg_Ant_Subestacao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ant_Subestacao", 284, 36, 23, 23)
        Me.Btn_Reg_Prox_Subestacao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Prox_Subestacao", 307, 36, 23, 23)
        Me.Btn_Reg_Ult_Subestacao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ult_Subestacao", 330, 36, 23, 23)
        Me.Btn_Cadastro_Subestacao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Cadastro_Subestacao", 353, 36, 23, 23)
        Me.Txt_Sg_Subestacao = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Sg_Subestacao", 380, 36, 101, 23)
        Me.Txt_Ds_Subestacao = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Ds_Subestacao", 487, 36, 452, 23)
        Me.Lbl_Alimentador = Lay(New Label With {.Text = "Alimentador:"}, Me.Tcl_Dados_Tpg_Localizacao, "Lbl_Alimentador", 7, 69, 0, 15)
        Me.Txt_Id_Alimentador = Lay(New TextBox, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Id_Alimentador", 104, 65, 130, 23)
        Me.Btn_Localiza_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Localiza_Alimentador", 238, 65, 23, 23)
        Me.Btn_Reg_Pri_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Pri_Alimentador", 261, 65, 23, 23)
        Me.Btn_Reg_Ant_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ant_Alimentador", 284, 65, 23, 23)
        Me.Btn_Reg_Prox_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Prox_Alimentador", 307, 65, 23, 23)
        Me.Btn_Reg_Ult_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ult_Alimentador", 330, 65, 23, 23)
        Me.Btn_Cadastro_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Cadastro_Alimentador", 353, 65, 23, 23)
        Me.Txt_Sg_Alimentador = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Sg_Alimentador", 380, 65, 101, 23)
        Me.Txt_Ds_Alimentador = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Ds_Alimentador", 487, 65, 452, 23)
        Me.Lbl_Un_Seccionador = Lay(New Label With {.Text = "Un.Seccionador:"}, Me.Tcl_Dados_Tpg_Localizacao, "Lbl_Un_Seccionador", 7, 98, 0, 15)
        Me.Txt_Id_Un_Seccionador = Lay(New TextBox, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Id_Un_Seccionador", 104, 94, 130, 23)
        Me.Btn_Localiza_Un_Seccionador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Localiza_Un_Seccionador", 238, 94, 23, 23)
        Me.Btn_Reg_Pri_Un_Seccionador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Pri_Un_Seccionador", 261, 94, 23, 23)
        Me.Btn_Reg_Ant_Un_Seccionador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ant_Un_Seccionador", 284, 94, 23, 23)
        Me.Btn_Reg_Prox_Un_Seccionador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Prox_Un_Seccionador", 307, 94, 23, 23)
        Me.Btn_Reg_Ult_Un_Seccionador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ult_Un_Seccionador", 330, 94, 23, 23)
        Me.Btn_Cadastro_Un_Seccionador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Cadastro_Un_Seccionador", 353, 94, 23, 23)
        Me.Txt_In_Un_Seccionador = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_In_Un_Seccionador", 380, 94, 101, 23)
        Me.Txt_Ds_Un_Seccionador = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Ds_Un_Seccionador", 487, 94, 452, 23)
        Me.Lbl_Proprietario = Lay(New Label With {.Text = "Proprietário:"}, Me.Tcl_Dados_Tpg_Localizacao, "Lbl_Proprietario", 7, 127, 0, 15)
        Me.Txt_Id_Proprietario = Lay(New TextBox, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Id_Proprietario", 104, 123, 130, 23)
        Me.Btn_Localiza_Proprietario = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Localiza_Proprietario", 238, 123, 23, 23)
        Me.Btn_Reg_Pri_Proprietario = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Pri_Proprietario", 261, 123, 23, 23)
        Me.Btn_Reg_Ant_Proprietario = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ant_Proprietario", 284, 123, 23, 23)
        Me.Btn_Reg_Prox_Proprietario = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Prox_Proprietario", 307, 123, 23, 23)
        Me.Btn_Reg_Ult_Proprietario = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ult_Proprietario", 330, 123, 23, 23)
        Me.Btn_Cadastro_Proprietario = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Cadastro_Proprietario", 353, 123, 23, 23)
        Me.Txt_Sg_Proprietario = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Sg_Proprietario", 380, 123, 33, 23)
        Me.Txt_Ds_Proprietario = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Ds_Proprietario", 419, 123, 520, 23)
        Me.Lbl_Regiao = Lay(New Label With {.Text = "Região:"}, Me.Tcl_Dados_Tpg_Localizacao, "Lbl_Regiao", 7, 156, 0, 15)
        Me.Txt_Id_Regiao = Lay(New TextBox, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Id_Regiao", 104, 152, 130, 23)
        Me.Btn_Localiza_Regiao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Localiza_Regiao", 238, 152, 23, 23)
        Me.Btn_Reg_Pri_Regiao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Pri_Regiao", 261, 152, 23, 23)
        Me.Btn_Reg_Ant_Regiao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ant_Regiao", 284, 152, 23, 23)
        Me.Btn_Reg_Prox_Regiao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Prox_Regiao", 307, 152, 23, 23)
        Me.Btn_Reg_Ult_Regiao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ult_Regiao", 330, 152, 23, 23)
        Me.Btn_Cadastro_Regiao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Cadastro_Regiao", 353, 152, 23, 23)
        Me.Txt_Sg_Regiao = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Sg_Regiao", 380, 152, 33, 23)
        Me.Txt_Ds_Regiao = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Ds_Regiao", 419, 152, 520, 23)
        Me.Tcl_Dados_Tpg_Valores = Lay(New TabPage With {.BackColor = SystemColors.Control, .Text = "Valores"}, Me.Tcl_Dados, "Tcl_Dados_Tpg_Valores", 4, 24, 947, 243)
        Me.Lbl_X1 = Lay(New Label With {.Text = "X1:"}, Me.Tcl_Dados_Tpg_Valores, "Lbl_X1", 7, 11, 0, 15)
        Me.Txt_X1 = Lay(New TextBox With {.CharacterCasing = CharacterCasing.Upper, .MaxLength = 1}, Me.Tcl_Dados_Tpg_Valores, "Txt_X1", 160, 7, 40, 23)
        Me.Lbl_X2 = Lay(New Label With {.Text = "X2:"}, Me.Tcl_Dados_Tpg_Valores, "Lbl_X2", 212, 11, 0, 15)
        Me.Txt_X2 = Lay(New TextBox With {.CharacterCasing = CharacterCasing.Upper, .MaxLength = 1}, Me.Tcl_Dados_Tpg_Valores, "Txt_X2", 239, 7, 40, 23)
        Me.Lbl_X3 = Lay(New Label With {.Text = "X3:"}, Me.Tcl_Dados_Tpg_Valores, "Lbl_X3", 291, 11, 0, 15)
        Me.Txt_X3 = Lay(New TextBox With {.CharacterCasing = CharacterCasing.Upper, .MaxLength = 1}, Me.Tcl_Dados_Tpg_Valores, "Txt_X3", 318, 7, 40, 23)
        Me.Lbl_Indice_Termico = Lay(New Label With {.Text = "Índice Térmico:"}, Me.Tcl_Dados_Tpg_Valores, "Lbl_Indice_Termico", 627, 11, 0, 15)
        Me.Txt_Indice_Termico = Lay(New TextBox, Me.Tcl_Dados_Tpg_Valores, "Txt_Indice_Termico", 780, 7, 111, 23)
        Me.Lbl_Impedancia_Aterramento = Lay(New Label With {.Text = "Impedância de Aterramento (Ohm)"}, Me.Tcl_Dados_Tpg_Valores, "Lbl_Impedancia_Aterramento", 7, 40, 0, 15)
        Me.Lbl_Resistencia_Primaria = Lay(New Label With {.Text = "Resistência Primária:"}, Me.Tcl_Dados_Tpg_Valores, "Lbl_Resistencia_Primaria", 7, 69, 0, 15)
        Me.Txt_Vl_R_At_Primaria = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Right}, Me.Tcl_Dados_Tpg_Valores, "Txt_Vl_R_At_Primaria", 160, 65, 111, 23)
        Me.Lbl_Reatancia_Primaria = Lay(New Label With {.Text = "Reatância Primária:"}, Me.Tcl_Dados_Tpg_Valores, "Lbl_Reatancia_Primaria", 317, 69, 0, 15)
        Me.Txt_Vl_X_At_Primaria = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Right}, Me.Tcl_Dados_Tpg_Valores, "Txt_Vl_X_At_Primaria", 470, 65, 111, 23)
        Me.Lbl_Resistencia_Secundaria = Lay(New Label With {.Text = "Resistência Secundária:"}, Me.Tcl_Dados_Tpg_Valores, "Lbl_Resistencia_Secundaria", 7, 98, 0, 15)
        Me.Txt_Vl_R_At_Secundaria = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Right}, Me.Tcl_Dados_Tpg_Valores, "Txt_Vl_R_At_Secundaria", 160, 94, 111, 23)
        Me.Lbl_Reatancia_Secundaria = Lay(New Label With {.Text = "Reatância Secundária:"}, Me.Tcl_Dados_Tpg_Valores, "Lbl_Reatancia_Secundaria", 317, 98, 0, 15)
        Me.Txt_Vl_X_At_Secundaria = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Right}, Me.Tcl_Dados_Tpg_Valores, "Txt_Vl_X_At_Secundaria", 470, 94, 111, 23)
        Me.Tcl_Dados_Tpg_Coordenadas = Lay(New TabPage With {.BackColor = SystemColors.Control, .Text = "Coordenadas"}, Me.Tcl_Dados, "Tcl_Dados_Tpg_Coordenadas", 4, 24, 947, 243)
        Me.Btn_Angulo_Texto = Lay(New Button With {.Image = My.Resources.Resources.Angulo16x16, .UseVisualStyleBackColor = True}, Me.Tcl_Dados_Tpg_Coordenadas, "Btn_Angulo_Texto", 381, 64, 23, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Angulo_Texto, "Aponta o Ângulo")
        Me.Btn_Fixar_Texto = Lay(New Button With {.Image = My.Resources.Resources.Ancora16x16, .UseVisualStyleBackColor = True}, Me.Tcl_Dados_Tpg_Coordenadas, "Btn_Fixar_Texto", 521, 64, 23, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Fixar_Texto, "Fixar Distância das Coordenadas a Partir do Ponto")
        Me.Btn_Angulo_Desenho = Lay(New Button With {.Image = My.Resources.Resources.Angulo16x16, .UseVisualStyleBackColor = True}, Me.Tcl_Dados_Tpg_Coordenadas, "Btn_Angulo_Desenho", 381, 35, 23, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Angulo_Desenho, "Aponta o Ângulo")
        Me.Btn_Fixar_Desenho = Lay(New Button With {.Image = My.Resources.Resources.Ancora16x16, .UseVisualStyleBackColor = True}, Me.Tcl_Dados_Tpg_Coordenadas, "Btn_Fixar_Desenho", 521, 35, 23, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Fixar_Desenho, "Fixar Distância das Coordenadas a Partir do Ponto")
        Me.Btn_No_Fonte = Lay(New Button With {.Image = My.Resources.Resources.Alfinete16x16, .ImageAlign = ContentAlignment.MiddleRight, .Text = "P.Notável", .TextAlign = ContentAlignment.MiddleLeft, .UseVisualStyleBackColor = True}, Me.Tcl_Dados_Tpg_Coordenadas, "Btn_No_Fonte", 6, 6, 77, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Fonte, "(F11) Aponta as Coordenadas (x, y) do Ponto Notável")
        Me.Btn_No_Texto = Lay(New Button With {.Image = My.Resources.Resources.Alfinete16x16, .ImageAlign = ContentAlignment.MiddleRight, .Text = "Texto", .TextAlign = ContentAlignment.MiddleLeft, .UseVisualStyleBackColor = True}, Me.Tcl_Dados_Tpg_Coordenadas, "Btn_No_Texto", 6, 64, 77, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Texto, "Aponta as Coordenadas (x, y) do Texto")
        Me.Btn_No_Desenho = Lay(New Button With {.Image = My.Resources.Resources.Alfinete16x16, .ImageAlign = ContentAlignment.MiddleRight, .Text = "Desenho", .TextAlign = ContentAlignment.MiddleLeft, .UseVisualStyleBackColor = True}, Me.Tcl_Dados_Tpg_Coordenadas, "Btn_No_Desenho", 6, 35, 77, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Desenho, "(F12) Aponta as Coordenadas (x, y) do Desenho")
        Me.Lbl_Posicao = Lay(New Label With {.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .Text = "Posição:"}, Me.Tcl_Dados_Tpg_Coordenadas, "Lbl_Posicao", 232, 97, 0, 15)
        Me.Txt_Posicao = Lay(New TextBox With {.BackColor = SystemColors.Window, .MaxLength = 20, .Text = "0", .TextAlign = HorizontalAlignment.Right}, Me.Tcl_Dados_Tpg_Coordenadas, "Txt_Posicao", 289, 93, 77, 23)
        Me.Txt_Sg_Ponto_Notavel = Lay(New TextBox With {.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)), .MaxLength = 20, .TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Coordenadas, "Txt_Sg_Ponto_Notavel", 372, 93, 566, 23)
        Me.Lbl_Ponto_Notavel = Lay(New Label With {.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .Text = "Ponto Notável:"}, Me.Tcl_Dados_Tpg_Coordenadas, "Lbl_Ponto_Notavel", 20, 97, 0, 15)
        Me.Txt_Ds_Ponto_Notavel = Lay(New TextBox With {.Font = New Font("Segoe UI", 12.0!, FontStyle.Bold), .MaxLength = 255, .Multiline = True}, Me.Tcl_Dados_Tpg_Coordenadas, "Txt_Ds_Ponto_Notavel", 6, 122, 932, 55)
        Me.Txt_Id_Ponto_Notavel = Lay(New TextBox With {.BackColor = SystemColors.Control, .Font = New Font("Segoe UI", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)), .ReadOnly = True, .TabStop = False}, Me.Tcl_Dados_Tpg_Coordenadas, "Txt_Id_Ponto_Notavel", 112, 93, 111, 23)
        Me.Txt_T_Fixar = Lay(New TextBox With {.MaxLength = 20, .Text = "3", .TextAlign = HorizontalAlignment.Right}, Me.Tcl_Dados_Tpg_Coordenadas, "Txt_T_Fixar", 544, 64, 111, 23)
        Me.Txt_D_Fixar = Lay(New TextBox With {.MaxLength = 20, .Text = "3", .TextAlign = HorizontalAlignment.Right}, Me.Tcl_Dados_Tpg_Coordenadas, "Txt_D_Fixar", 544, 35, 111, 23)
        Me.Txt_T_Angulo = Lay(New TextBox With {.MaxLength = 20, .Text = "0,00", .TextAlign = HorizontalAlignment.Right}, Me.Tcl_Dados_Tpg_Coordenadas, "Txt_T_Angulo", 404, 64, 111, 23)
        Me.Txt_D_Angulo = Lay(New TextBox With {.MaxLength = 20, .Text = "0,00", .TextAlign = HorizontalAlignment.Right}, Me.Tcl_Dados_Tpg_Coordenadas, "Txt_D_Angulo", 404, 35, 111, 23)
        Me.Txt_T_Noy = Lay(New TextBox With {.MaxLength = 20, .Text = "0,000", .TextAlign = HorizontalAlignment.Right}, Me.Tcl_Dados_Tpg_Coordenadas, "Txt_T_Noy", 255, 64, 111, 23)
        Me.Lbl_T_Noy = Lay(New Label With {.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .Text = "Y:"}, Me.Tcl_Dados_Tpg_Coordenadas, "Lbl_T_Noy", 232, 68, 0, 15)
        Me.Txt_T_Nox = Lay(New TextBox With {.MaxLength = 20, .Text = "0,000", .TextAlign = HorizontalAlignment.Right}, Me.Tcl_Dados_Tpg_Coordenadas, "Txt_T_Nox", 112, 64, 111, 23)
        Me.Lbl_T_Nox = Lay(New Label With {.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .Text = "X:"}, Me.Tcl_Dados_Tpg_Coordenadas, "Lbl_T_Nox", 89, 68, 0, 15)
        Me.Txt_D_Noy = Lay(New TextBox With {.MaxLength = 20, .Text = "0,000", .TextAlign = HorizontalAlignment.Right}, Me.Tcl_Dados_Tpg_Coordenadas, "Txt_D_Noy", 255, 35, 111, 23)
        Me.Lbl_D_Noy = Lay(New Label With {.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .Text = "Y:"}, Me.Tcl_Dados_Tpg_Coordenadas, "Lbl_D_Noy", 232, 39, 0, 15)
        Me.Txt_D_Nox = Lay(New TextBox With {.MaxLength = 20, .Text = "0,000", .TextAlign = HorizontalAlignment.Right}, Me.Tcl_Dados_Tpg_Coordenadas, "Txt_D_Nox", 112, 35, 111, 23)
        Me.Lbl_D_Nox = Lay(New Label With {.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .Text = "X:"}, Me.Tcl_Dados_Tpg_Coordenadas, "Lbl_D_Nox", 89, 39, 0, 15)
        Me.Txt_F_Noy = Lay(New TextBox With {.MaxLength = 20, .Text = "0,000", .TextAlign = HorizontalAlignment.Right}, Me.Tcl_Dados_Tpg_Coordenadas, "Txt_F_Noy", 255, 6, 111, 23)
        Me.Lbl_F_Noy = Lay(New Label With {.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .Text = "Y:"}, Me.Tcl_Dados_Tpg_Coordenadas, "Lbl_F_Noy", 232, 10, 0, 15)
        Me.Txt_F_Nox = Lay(New TextBox With {.MaxLength = 20, .Text = "0,000", .TextAlign = HorizontalAlignment.Right}, Me.Tcl_Dados_Tpg_Coordenadas, "Txt_F_Nox", 112, 6, 111, 23)
        Me.Lbl_F_Nox = Lay(New Label With {.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .Text = "X:"}, Me.Tcl_Dados_Tpg_Coordenadas, "Lbl_F_Nox", 89, 10, 0, 15)
        Me.Txt_Texto = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .BackColor = SystemColors.Control, .MaxLength = 255, .ReadOnly = True, .TabStop = False}, Me.Tcl_Dados_Tpg_Coordenadas, "Txt_Texto", 693, 35, 245, 23)
        Me.Txt_Arquivo_Simbologia = Lay(New TextBox With {.ReadOnly = True, .TabStop = False}, Me.Tcl_Dados_Tpg_Coordenadas, "Txt_Arquivo_Simbologia", 693, 64, 245, 23)
        Me.Tcl_Dados_Tpg_Carregamento = Lay(New TabPage With {.BackColor = SystemColors.Control, .Text = "Carregamento"}, Me.Tcl_Dados, "Tcl_Dados_Tpg_Carregamento", 4, 24, 947, 243)
        Me.Tlp_Un_Consumidor = Lay(New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 1, .RowCount = 3}, Me.Tcl_Dados_Tpg_Carregamento, "Tlp_Un_Consumidor", 3, 3, 941, 200)
        Me.Tlp_Un_Consumidor.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.Tlp_Un_Consumidor.RowStyles.Add(New RowStyle(SizeType.Absolute, 28.0!))
        Me.Tlp_Un_Consumidor.RowStyles.Add(New RowStyle(SizeType.Absolute, 30.0!))
        Me.Tlp_Un_Consumidor.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        Me.Tsp_Un_Consumidor = Lay(New ToolStrip With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden, .BackColor = SystemColors.Control}, Me.Tlp_Un_Consumidor, "Tsp_Un_Consumidor", 0, 0, 941, 28)
        Me.Tlp_Un_Consumidor.SetCellPosition(Me.Tsp_Un_Consumidor, New TableLayoutPanelCellPosition(0, 0))
        Me.Tsp_Un_Consumidor.Items.AddRange(New ToolStripItem() {Me.Tsp_Un_Consumidor_Tsb_Carrega, Me.Tsp_Un_Consumidor_Tsb_Imprime, Me.Tsp_Un_Consumidor_Tsb_Exporta})
        Me.Pnl_Un_Consumidor = Lay(New Panel With {.Dock = DockStyle.Fill}, Me.Tlp_Un_Consumidor, "Pnl_Un_Consumidor", 0, 0, 941, 30)
        Me.Tlp_Un_Consumidor.SetCellPosition(Me.Pnl_Un_Consumidor, New TableLayoutPanelCellPosition(0, 1))
        Me.Lbl_Carregamento_Ini = Lay(New Label With {.Text = "Período de:"}, Me.Pnl_Un_Consumidor, "Lbl_Carregamento_Ini", 3, 7, 0, 15)
        Me.Dtp_Carregamento_Ini = Lay(New DateTimePicker With {.Format = DateTimePickerFormat.[Short]}, Me.Pnl_Un_Consumidor, "Dtp_Carregamento_Ini", 81, 3, 95, 23)
        Me.Lbl_Carregamento_Fim = Lay(New Label With {.Text = "até:"}, Me.Pnl_Un_Consumidor, "Lbl_Carregamento_Fim", 188, 7, 0, 15)
        Me.Dtp_Carregamento_Fim = Lay(New DateTimePicker With {.Format = DateTimePickerFormat.[Short]}, Me.Pnl_Un_Consumidor, "Dtp_Carregamento_Fim", 221, 3, 95, 23)
        Me.Dwg_Carregamento = Lay(New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToDeleteRows = False, .ReadOnly = True, .RowHeadersVisible = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize}, Me.Tlp_Un_Consumidor, "Dwg_Carregamento", 0, 0, 941, 100)
        Me.Tlp_Un_Consumidor.SetCellPosition(Me.Dwg_Carregamento, New TableLayoutPanelCellPosition(0, 2))
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.AutoScaleDimensions = New SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(973, 471)
        Me.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Cadastro_Un_Transformador"
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Unidade Transformador"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
