Partial Class Frm_Cadastro_Alimentador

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
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor = Tsb("Tsp_Barra_Opcoes_Tsb_Un_Consumidor", "Cons.", My.Resources.Resources.consumidor32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor : .ToolTipText = "Consumidores" : End With
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao = Tsb("Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao", "I.P.", My.Resources.Resources.iluminacao32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao : .ToolTipText = "Ponto de Iluminação" : End With
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao = Tsb("Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao", "M.T.", My.Resources.Resources.seg_mt32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao : .ToolTipText = "Segmento Média Tensão" : End With
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao = Tsb("Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao", "B.T.", My.Resources.Resources.seg_bt32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao : .ToolTipText = "Segmento Baixa Tensão" : End With
        Me.Tsp_Barra_Opcoes_Tsb_Un_Transformador = Tsb("Tsp_Barra_Opcoes_Tsb_Un_Transformador", "Trans.", My.Resources.Resources.Un_Transformador32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Un_Transformador : .ToolTipText = "Transformadores" : End With
        Me.Tsp_Barra_Opcoes_Tsb_Un_Seccionador = Tsb("Tsp_Barra_Opcoes_Tsb_Un_Seccionador", "Secc.", My.Resources.Resources.Un_Seccionador32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Un_Seccionador : .ToolTipText = "Seccionadores" : End With
        Me.Tsp_Barra_Opcoes_Tsb_Un_Regulador = Tsb("Tsp_Barra_Opcoes_Tsb_Un_Regulador", "Reg.", My.Resources.Resources.Regulador32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Un_Regulador : .ToolTipText = "Reguladores" : End With
        Me.Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo = Tsb("Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo", "Reat.", My.Resources.Resources.Capacitor32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo : .ToolTipText = "Compensadores" : End With
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = Tsb("Tsp_Barra_Opcoes_Tsb_Fechar", "&Fechar", My.Resources.Resources.home)
        With Me.Tsp_Barra_Opcoes_Tsb_Fechar : .ToolTipText = "Fechar (Alt + F ou ESC)" : .Alignment = ToolStripItemAlignment.Right : End With
        Me.Tsp_Barra_Opcoes_Tss_Separator4 = New ToolStripSeparator With {.Name = "Tsp_Barra_Opcoes_Tss_Separator4", .Alignment = ToolStripItemAlignment.Right}
        Me.Tsp_Barra_Opcoes_Tsb_Padrao = Tsb("Tsp_Barra_Opcoes_Tsb_Padrao", "Padrão", My.Resources.Resources.start32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Padrao : .ToolTipText = "Padrão  (Alt + P ou F10)" : .Alignment = ToolStripItemAlignment.Right : End With
        Me.Tsp_Barra_Opcoes = New ToolStrip With {.Name = "Tsp_Barra_Opcoes", .GripStyle = ToolStripGripStyle.Hidden, .ImageScalingSize = New Size(32, 32), .Padding = New Padding(2, 0, 2, 0), .TabIndex = 0}
        Me.Tsp_Barra_Opcoes.Items.AddRange(New ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor, Me.Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao, Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao, Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao, Me.Tsp_Barra_Opcoes_Tsb_Un_Transformador, Me.Tsp_Barra_Opcoes_Tsb_Un_Seccionador, Me.Tsp_Barra_Opcoes_Tsb_Un_Regulador, Me.Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao})
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New ToolStripStatusLabel With {.Name = "Sts_Barra_Situacao_Tssl_Data_Cadastro", .Text = "Cadastrado em:__/__/____"}
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New ToolStripStatusLabel With {.Name = "Sts_Barra_Situacao_Tssl_Ultima_Movimentacao", .Text = "Última Movimentação:"}
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New ToolStripStatusLabel With {.Name = "Sts_Barra_Situacao_Tssl_Usuario_Data", .Text = ""}
        Me.Sts_Barra_Situacao = New StatusStrip With {.Name = "Sts_Barra_Situacao"}
        Me.Sts_Barra_Situacao.Items.AddRange(New ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Gbx_Dados = Lay(New GroupBox With {.TabStop = False, .Text = "Dados do Alimentador"}, Me, "Gbx_Dados", 9, 57, 955, 80)
        Me.Lbl_Id = Lay(New Label With {.Text = "Código:"}, Me.Gbx_Dados, "Lbl_Id", 6, 24, 0, 15)
        Me.Txt_Id = Lay(New TextBox, Me.Gbx_Dados, "Txt_Id", 73, 20, 130, 23)
        Me.Lbl_Sigla = Lay(New Label With {.Text = "Sigla:"}, Me.Gbx_Dados, "Lbl_Sigla", 215, 24, 0, 15)
        Me.Txt_Sigla = Lay(New TextBox With {.CharacterCasing = CharacterCasing.Upper, .MaxLength = 2, .TextAlign = HorizontalAlignment.Center}, Me.Gbx_Dados, "Txt_Sigla", 261, 20, 130, 23)
        Me.Chk_Reconfigurado = Lay(New CheckBox With {.Text = "Reconfigurado:", .CheckAlign = ContentAlignment.MiddleRight, .UseVisualStyleBackColor = True}, Me.Gbx_Dados, "Chk_Reconfigurado", 403, 22, 0, 19)
        Me.Chk_Atipico = Lay(New CheckBox With {.Text = "Atipico:", .CheckAlign = ContentAlignment.MiddleRight, .UseVisualStyleBackColor = True}, Me.Gbx_Dados, "Chk_Atipico", 524, 22, 0, 19)
        Me.Chk_Ativo = Lay(New CheckBox With {.CheckAlign = ContentAlignment.MiddleRight, .Checked = True, .CheckState = CheckState.Checked, .Enabled = False, .TabStop = False, .Text = "Ativo:", .UseVisualStyleBackColor = True}, Me.Gbx_Dados, "Chk_Ativo", 885, 22, 0, 19)
        Me.Lbl_Descricao = Lay(New Label With {.Text = "Descrição:"}, Me.Gbx_Dados, "Lbl_Descricao", 6, 53, 0, 15)
        Me.Txt_Descricao = Lay(New TextBox With {.MaxLength = 255}, Me.Gbx_Dados, "Txt_Descricao", 78, 49, 869, 23)
        Me.Tcl_Dados = Lay(New TabControl With {.SelectedIndex = 0}, Me, "Tcl_Dados", 9, 143, 955, 299)
        Me.Tcl_Dados_Tpg_Principal = Lay(New TabPage With {.BackColor = SystemColors.Control, .Text = "Dados"}, Me.Tcl_Dados, "Tcl_Dados_Tpg_Principal", 4, 24, 947, 271)
        Me.Lbl_Tipo_Funcao_Alimentador = Lay(New Label With {.Text = "Função:"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Tipo_Funcao_Alimentador", 7, 11, 0, 15)
        Me.Txt_Id_Tipo_Funcao_Alimentador = Lay(New TextBox, Me.Tcl_Dados_Tpg_Principal, "Txt_Id_Tipo_Funcao_Alimentador", 104, 7, 130, 23)
        Me.Btn_Localiza_Tipo_Funcao_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Localiza_Tipo_Funcao_Alimentador", 238, 7, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Funcao_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Pri_Tipo_Funcao_Alimentador", 261, 7, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Funcao_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ant_Tipo_Funcao_Alimentador", 284, 7, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Funcao_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Prox_Tipo_Funcao_Alimentador", 307, 7, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Funcao_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ult_Tipo_Funcao_Alimentador", 330, 7, 23, 23)
        Me.Btn_Cadastro_Tipo_Funcao_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Cadastro_Tipo_Funcao_Alimentador", 353, 7, 23, 23)
        Me.Txt_Sg_Tipo_Funcao_Alimentador = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Principal, "Txt_Sg_Tipo_Funcao_Alimentador", 380, 7, 101, 23)
        Me.Txt_Ds_Tipo_Funcao_Alimentador = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Principal, "Txt_Ds_Tipo_Funcao_Alimentador", 487, 7, 452, 23)
        Me.Lbl_Tipo_Tensao_Nominal = Lay(New Label With {.Text = "Tensão Nom.:"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Tipo_Tensao_Nominal", 7, 40, 0, 15)
        Me.Txt_Id_Tipo_Tensao_Nominal = Lay(New TextBox, Me.Tcl_Dados_Tpg_Principal, "Txt_Id_Tipo_Tensao_Nominal", 104, 36, 130, 23)
        Me.Btn_Localiza_Tipo_Tensao_Nominal = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Localiza_Tipo_Tensao_Nominal", 238, 36, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Tensao_Nominal = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Pri_Tipo_Tensao_Nominal", 261, 36, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Tensao_Nominal = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ant_Tipo_Tensao_Nominal", 284, 36, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Tensao_Nominal = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Prox_Tipo_Tensao_Nominal", 307, 36, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Tensao_Nominal = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ult_Tipo_Tensao_Nominal", 330, 36, 23, 23)
        Me.Btn_Cadastro_Tipo_Tensao_Nominal = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Cadastro_Tipo_Tensao_Nominal", 353, 36, 23, 23)
        Me.Txt_Vl_Tipo_Tensao_Nominal = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Right, .ReadOnly = True, .BackColor = SystemColors.Control, .TabStop = False}, Me.Tcl_Dados_Tpg_Principal, "Txt_Vl_Tipo_Tensao_Nominal", 380, 36, 101, 23)
        Me.Txt_Ds_Tipo_Tensao_Nominal = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Principal, "Txt_Ds_Tipo_Tensao_Nominal", 487, 36, 452, 23)
        Me.Lbl_Tipo_Tensao_Operacao = Lay(New Label With {.Text = "Tensão Oper.:"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Tipo_Tensao_Operacao", 7, 69, 0, 15)
        Me.Txt_Id_Tipo_Tensao_Operacao = Lay(New TextBox, Me.Tcl_Dados_Tpg_Principal, "Txt_Id_Tipo_Tensao_Operacao", 104, 65, 130, 23)
        Me.Btn_Localiza_Tipo_Tensao_Operacao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Localiza_Tipo_Tensao_Operacao", 238, 65, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Tensao_Operacao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Pri_Tipo_Tensao_Operacao", 261, 65, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Tensao_Operacao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ant_Tipo_Tensao_Operacao", 284, 65, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Tensao_Operacao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Prox_Tipo_Tensao_Operacao", 307, 65, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Tensao_Operacao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ult_Tipo_Tensao_Operacao", 330, 65, 23, 23)
        Me.Btn_Cadastro_Tipo_Tensao_Operacao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Cadastro_Tipo_Tensao_Operacao", 353, 65, 23, 23)
        Me.Txt_Vl_Tipo_Tensao_Operacao = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Right, .ReadOnly = True, .BackColor = SystemColors.Control, .TabStop = False}, Me.Tcl_Dados_Tpg_Principal, "Txt_Vl_Tipo_Tensao_Operacao", 380, 65, 101, 23)
        Me.Txt_Ds_Tipo_Tensao_Operacao = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Principal, "Txt_Ds_Tipo_Tensao_Operacao", 487, 65, 452, 23)
        Me.Lbl_Tipo_Corrente = Lay(New Label With {.Text = "Cor. Nom.(A):"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Tipo_Corrente", 7, 98, 0, 15)
        Me.Txt_Id_Tipo_Corrente = Lay(New TextBox, Me.Tcl_Dados_Tpg_Principal, "Txt_Id_Tipo_Corrente", 104, 94, 130, 23)
        Me.Btn_Localiza_Tipo_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Localiza_Tipo_Corrente", 238, 94, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Pri_Tipo_Corrente", 261, 94, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ant_Tipo_Corrente", 284, 94, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Prox_Tipo_Corrente", 307, 94, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ult_Tipo_Corrente", 330, 94, 23, 23)
        Me.Btn_Cadastro_Tipo_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Cadastro_Tipo_Corrente", 353, 94, 23, 23)
        Me.Txt_Vl_Tipo_Corrente = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Right, .ReadOnly = True, .BackColor = SystemColors.Control, .TabStop = False}, Me.Tcl_Dados_Tpg_Principal, "Txt_Vl_Tipo_Corrente", 380, 94, 101, 23)
        Me.Txt_Ds_Tipo_Corrente = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Principal, "Txt_Ds_Tipo_Corrente", 487, 94, 452, 23)
        Me.Lbl_Relacao_Corrente = Lay(New Label With {.Text = "Rel.Corrente:"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Relacao_Corrente", 7, 127, 0, 15)
        Me.Txt_Id_Relacao_Corrente = Lay(New TextBox, Me.Tcl_Dados_Tpg_Principal, "Txt_Id_Relacao_Corrente", 104, 123, 130, 23)
        Me.Btn_Localiza_Relacao_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Localiza_Relacao_Corrente", 238, 123, 23, 23)
        Me.Btn_Reg_Pri_Relacao_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Pri_Relacao_Corrente", 261, 123, 23, 23)
        Me.Btn_Reg_Ant_Relacao_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ant_Relacao_Corrente", 284, 123, 23, 23)
        Me.Btn_Reg_Prox_Relacao_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Prox_Relacao_Corrente", 307, 123, 23, 23)
        Me.Btn_Reg_Ult_Relacao_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ult_Relacao_Corrente", 330, 123, 23, 23)
        Me.Btn_Cadastro_Relacao_Corrente = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Cadastro_Relacao_Corrente", 353, 123, 23, 23)
        Me.Txt_Ds_Relacao_Corrente = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Principal, "Txt_Ds_Relacao_Corrente", 380, 123, 559, 23)
        Me.Lbl_Relacao_Potencia = Lay(New Label With {.Text = "Rel.Potência:"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Relacao_Potencia", 7, 156, 0, 15)
        Me.Txt_Id_Relacao_Potencia = Lay(New TextBox, Me.Tcl_Dados_Tpg_Principal, "Txt_Id_Relacao_Potencia", 104, 152, 130, 23)
        Me.Btn_Localiza_Relacao_Potencia = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Localiza_Relacao_Potencia", 238, 152, 23, 23)
        Me.Btn_Reg_Pri_Relacao_Potencia = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Pri_Relacao_Potencia", 261, 152, 23, 23)
        Me.Btn_Reg_Ant_Relacao_Potencia = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ant_Relacao_Potencia", 284, 152, 23, 23)
        Me.Btn_Reg_Prox_Relacao_Potencia = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Prox_Relacao_Potencia", 307, 152, 23, 23)
        Me.Btn_Reg_Ult_Relacao_Potencia = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ult_Relacao_Potencia", 330, 152, 23, 23)
        Me.Btn_Cadastro_Relacao_Potencia = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Cadastro_Relacao_Potencia", 353, 152, 23, 23)
        Me.Txt_Ds_Relacao_Potencia = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Principal, "Txt_Ds_Relacao_Potencia", 380, 152, 559, 23)
        Me.Lbl_Tipo_Grupo_Tensao = Lay(New Label With {.Text = "Grupo:"}, Me.Tcl_Dados_Tpg_Principal, "Lbl_Tipo_Grupo_Tensao", 7, 185, 0, 15)
        Me.Txt_Id_Tipo_Grupo_Tensao = Lay(New TextBox, Me.Tcl_Dados_Tpg_Principal, "Txt_Id_Tipo_Grupo_Tensao", 104, 181, 130, 23)
        Me.Btn_Localiza_Tipo_Grupo_Tensao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Localiza_Tipo_Grupo_Tensao", 238, 181, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Pri_Tipo_Grupo_Tensao", 261, 181, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ant_Tipo_Grupo_Tensao", 284, 181, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Prox_Tipo_Grupo_Tensao", 307, 181, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Reg_Ult_Tipo_Grupo_Tensao", 330, 181, 23, 23)
        Me.Btn_Cadastro_Tipo_Grupo_Tensao = Lay(New Button, Me.Tcl_Dados_Tpg_Principal, "Btn_Cadastro_Tipo_Grupo_Tensao", 353, 181, 23, 23)
        Me.Txt_Sg_Tipo_Grupo_Tensao = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Principal, "Txt_Sg_Tipo_Grupo_Tensao", 380, 181, 33, 23)
        Me.Txt_Ds_Tipo_Grupo_Tensao = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Principal, "Txt_Ds_Tipo_Grupo_Tensao", 419, 181, 520, 23)
        Me.Gbx_Dados_Impedancia_Positiva = Lay(New GroupBox With {.Text = "Impedância Positiva Omega"}, Me.Tcl_Dados_Tpg_Principal, "Gbx_Dados_Impedancia_Positiva", 7, 210, 463, 53)
        Me.Lbl_Vl_R_F0 = Lay(New Label With {.Text = "R F0:"}, Me.Gbx_Dados_Impedancia_Positiva, "Lbl_Vl_R_F0", 10, 24, 0, 15)
        Me.Txt_Vl_R_F0 = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Right}, Me.Gbx_Dados_Impedancia_Positiva, "Txt_Vl_R_F0", 50, 20, 70, 23)
        Me.Lbl_Vl_R_F1 = Lay(New Label With {.Text = "R F1:"}, Me.Gbx_Dados_Impedancia_Positiva, "Lbl_Vl_R_F1", 132, 24, 0, 15)
        Me.Txt_Vl_R_F1 = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Right}, Me.Gbx_Dados_Impedancia_Positiva, "Txt_Vl_R_F1", 172, 20, 70, 23)
        Me.Lbl_Vl_R_F2 = Lay(New Label With {.Text = "R F2:"}, Me.Gbx_Dados_Impedancia_Positiva, "Lbl_Vl_R_F2", 254, 24, 0, 15)
        Me.Txt_Vl_R_F2 = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Right}, Me.Gbx_Dados_Impedancia_Positiva, "Txt_Vl_R_F2", 294, 20, 70, 23)
        Me.Lbl_Vl_R_F3 = Lay(New Label With {.Text = "R F3:"}, Me.Gbx_Dados_Impedancia_Positiva, "Lbl_Vl_R_F3", 376, 24, 0, 15)
        Me.Txt_Vl_R_F3 = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Right}, Me.Gbx_Dados_Impedancia_Positiva, "Txt_Vl_R_F3", 416, 20, 70, 23)
        Me.Gbx_Outros = Lay(New GroupBox With {.Text = "Outros"}, Me.Tcl_Dados_Tpg_Principal, "Gbx_Outros", 476, 210, 463, 53)
        Me.Lbl_Vl_Tensao_Operacao = Lay(New Label With {.Text = "Tensão Operação (pu):"}, Me.Gbx_Outros, "Lbl_Vl_Tensao_Operacao", 10, 24, 0, 15)
        Me.Txt_Vl_Tensao_Operacao = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Right}, Me.Gbx_Outros, "Txt_Vl_Tensao_Operacao", 152, 20, 111, 23)
        Me.Tcl_Dados_Tpg_Localizacao = Lay(New TabPage With {.BackColor = SystemColors.Control, .Text = "Localização"}, Me.Tcl_Dados, "Tcl_Dados_Tpg_Localizacao", 4, 24, 947, 271)
        Me.Lbl_Distribuidora = Lay(New Label With {.Text = "Distrib.:"}, Me.Tcl_Dados_Tpg_Localizacao, "Lbl_Distribuidora", 7, 11, 0, 15)
        Me.Txt_Id_Distribuidora = Lay(New TextBox, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Id_Distribuidora", 104, 7, 130, 23)
        Me.Btn_Localiza_Distribuidora = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Localiza_Distribuidora", 238, 7, 23, 23)
        Me.Btn_Reg_Pri_Distribuidora = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Pri_Distribuidora", 261, 7, 23, 23)
        Me.Btn_Reg_Ant_Distribuidora = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ant_Distribuidora", 284, 7, 23, 23)
        Me.Btn_Reg_Prox_Distribuidora = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Prox_Distribuidora", 307, 7, 23, 23)
        Me.Btn_Reg_Ult_Distribuidora = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ult_Distribuidora", 330, 7, 23, 23)
        Me.Btn_Cadastro_Distribuidora = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Cadastro_Distribuidora", 353, 7, 23, 23)
        Me.Txt_Sg_Distribuidora = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Sg_Distribuidora", 380, 7, 160, 23)
        Me.Txt_Ds_Distribuidora = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Ds_Distribuidora", 546, 7, 393, 23)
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
        Me.Lbl_Barramento = Lay(New Label With {.Text = "Barramento:"}, Me.Tcl_Dados_Tpg_Localizacao, "Lbl_Barramento", 7, 69, 0, 15)
        Me.Txt_Id_Barramento = Lay(New TextBox, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Id_Barramento", 104, 65, 130, 23)
        Me.Btn_Localiza_Barramento = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Localiza_Barramento", 238, 65, 23, 23)
        Me.Btn_Reg_Pri_Barramento = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Pri_Barramento", 261, 65, 23, 23)
        Me.Btn_Reg_Ant_Barramento = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ant_Barramento", 284, 65, 23, 23)
        Me.Btn_Reg_Prox_Barramento = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Prox_Barramento", 307, 65, 23, 23)
        Me.Btn_Reg_Ult_Barramento = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ult_Barramento", 330, 65, 23, 23)
        Me.Btn_Cadastro_Barramento = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Cadastro_Barramento", 353, 65, 23, 23)
        Me.Txt_Sg_Barramento = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Sg_Barramento", 380, 65, 101, 23)
        Me.Txt_Ds_Barramento = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Ds_Barramento", 487, 65, 452, 23)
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
        Me.Lbl_Ponto_Notavel = Lay(New Label With {.Text = "Ponto Notável:"}, Me.Tcl_Dados_Tpg_Localizacao, "Lbl_Ponto_Notavel", 7, 127, 0, 15)
        Me.Txt_Id_Ponto_Notavel = Lay(New TextBox With {.BackColor = SystemColors.Control, .Font = New Font("Segoe UI", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)), .ReadOnly = True, .TabStop = False}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Id_Ponto_Notavel", 104, 123, 111, 23)
        Me.Txt_Sg_Ponto_Notavel = Lay(New TextBox With {.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)), .MaxLength = 20, .TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Sg_Ponto_Notavel", 227, 123, 101, 23)
        Me.Lbl_Posicao = Lay(New Label With {.Text = "Posição:"}, Me.Tcl_Dados_Tpg_Localizacao, "Lbl_Posicao", 340, 127, 0, 15)
        Me.Txt_Posicao = Lay(New TextBox With {.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)), .MaxLength = 20, .Text = "0", .TextAlign = HorizontalAlignment.Right}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Posicao", 399, 123, 77, 23)
        Me.Txt_Ds_Ponto_Notavel = Lay(New TextBox With {.Font = New Font("Segoe UI", 12.0!, FontStyle.Bold), .MaxLength = 255, .Multiline = True}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Ds_Ponto_Notavel", 488, 123, 451, 23)
        Me.Lbl_Proprietario = Lay(New Label With {.Text = "Proprietário:"}, Me.Tcl_Dados_Tpg_Localizacao, "Lbl_Proprietario", 7, 156, 0, 15)
        Me.Txt_Id_Proprietario = Lay(New TextBox, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Id_Proprietario", 104, 152, 130, 23)
        Me.Btn_Localiza_Proprietario = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Localiza_Proprietario", 238, 152, 23, 23)
        Me.Btn_Reg_Pri_Proprietario = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Pri_Proprietario", 261, 152, 23, 23)
        Me.Btn_Reg_Ant_Proprietario = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ant_Proprietario", 284, 152, 23, 23)
        Me.Btn_Reg_Prox_Proprietario = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Prox_Proprietario", 307, 152, 23, 23)
        Me.Btn_Reg_Ult_Proprietario = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ult_Proprietario", 330, 152, 23, 23)
        Me.Btn_Cadastro_Proprietario = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Cadastro_Proprietario", 353, 152, 23, 23)
        Me.Txt_Sg_Proprietario = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Sg_Proprietario", 380, 152, 33, 23)
        Me.Txt_Ds_Proprietario = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Ds_Proprietario", 419, 152, 520, 23)
        Me.Lbl_Situacao_Alimentador = Lay(New Label With {.Text = "Situação:"}, Me.Tcl_Dados_Tpg_Localizacao, "Lbl_Situacao_Alimentador", 7, 185, 0, 15)
        Me.Txt_Id_Situacao_Alimentador = Lay(New TextBox, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Id_Situacao_Alimentador", 104, 181, 130, 23)
        Me.Btn_Localiza_Situacao_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Localiza_Situacao_Alimentador", 238, 181, 23, 23)
        Me.Btn_Reg_Pri_Situacao_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Pri_Situacao_Alimentador", 261, 181, 23, 23)
        Me.Btn_Reg_Ant_Situacao_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ant_Situacao_Alimentador", 284, 181, 23, 23)
        Me.Btn_Reg_Prox_Situacao_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Prox_Situacao_Alimentador", 307, 181, 23, 23)
        Me.Btn_Reg_Ult_Situacao_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ult_Situacao_Alimentador", 330, 181, 23, 23)
        Me.Btn_Cadastro_Situacao_Alimentador = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Cadastro_Situacao_Alimentador", 353, 181, 23, 23)
        Me.Txt_Sg_Situacao_Alimentador = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Sg_Situacao_Alimentador", 380, 181, 101, 23)
        Me.Txt_Ds_Situacao_Alimentador = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Ds_Situacao_Alimentador", 487, 181, 452, 23)
        Me.Lbl_Regiao = Lay(New Label With {.Text = "Região:"}, Me.Tcl_Dados_Tpg_Localizacao, "Lbl_Regiao", 7, 214, 0, 15)
        Me.Txt_Id_Regiao = Lay(New TextBox, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Id_Regiao", 104, 210, 130, 23)
        Me.Btn_Localiza_Regiao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Localiza_Regiao", 238, 210, 23, 23)
        Me.Btn_Reg_Pri_Regiao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Pri_Regiao", 261, 210, 23, 23)
        Me.Btn_Reg_Ant_Regiao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ant_Regiao", 284, 210, 23, 23)
        Me.Btn_Reg_Prox_Regiao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Prox_Regiao", 307, 210, 23, 23)
        Me.Btn_Reg_Ult_Regiao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Reg_Ult_Regiao", 330, 210, 23, 23)
        Me.Btn_Cadastro_Regiao = Lay(New Button, Me.Tcl_Dados_Tpg_Localizacao, "Btn_Cadastro_Regiao", 353, 210, 23, 23)
        Me.Txt_Sg_Regiao = Lay(New TextBox With {.TextAlign = HorizontalAlignment.Center}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Sg_Regiao", 380, 210, 33, 23)
        Me.Txt_Ds_Regiao = Lay(New TextBox With {.MaxLength = 255}, Me.Tcl_Dados_Tpg_Localizacao, "Txt_Ds_Regiao", 419, 210, 520, 23)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.AutoScaleDimensions = New SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(973, 470)
        Me.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Cadastro_Alimentador"
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Alimentador"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
