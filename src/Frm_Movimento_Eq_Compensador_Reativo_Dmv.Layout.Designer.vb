Partial Class Frm_Movimento_Eq_Compensador_Reativo_Dmv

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
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = Tsb("Tsp_Barra_Opcoes_Tsb_Fechar", "&Fechar", My.Resources.Resources.home)
        With Me.Tsp_Barra_Opcoes_Tsb_Fechar : .ToolTipText = "Fechar (Alt + F ou ESC)" : .Alignment = ToolStripItemAlignment.Right : End With
        Me.Tsp_Barra_Opcoes_Tss_Separator4 = New ToolStripSeparator With {.Name = "Tsp_Barra_Opcoes_Tss_Separator4", .Alignment = ToolStripItemAlignment.Right}
        Me.Tsp_Barra_Opcoes_Tsb_Padrao = Tsb("Tsp_Barra_Opcoes_Tsb_Padrao", "Padrão", My.Resources.Resources.start32x32)
        With Me.Tsp_Barra_Opcoes_Tsb_Padrao : .ToolTipText = "Padrão  (Alt + P ou F10)" : .Alignment = ToolStripItemAlignment.Right : End With
        Me.Tsp_Barra_Opcoes = New ToolStrip With {.Name = "Tsp_Barra_Opcoes", .GripStyle = ToolStripGripStyle.Hidden, .ImageScalingSize = New Size(32, 32), .Padding = New Padding(2, 0, 2, 0), .TabIndex = 0}
        Me.Tsp_Barra_Opcoes.Items.AddRange(New ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao})
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New ToolStripStatusLabel With {.Name = "Sts_Barra_Situacao_Tssl_Data_Cadastro", .Text = "Cadastrado em:__/__/____"}
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New ToolStripStatusLabel With {.Name = "Sts_Barra_Situacao_Tssl_Ultima_Movimentacao", .Text = "Última Movimentação:"}
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New ToolStripStatusLabel With {.Name = "Sts_Barra_Situacao_Tssl_Usuario_Data", .Text = ""}
        Me.Sts_Barra_Situacao = New StatusStrip With {.Name = "Sts_Barra_Situacao"}
        Me.Sts_Barra_Situacao.Items.AddRange(New ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Tcl_Dados = Lay(New TabControl With {.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .SelectedIndex = 0}, Me, "Tcl_Dados", 4, 57, 932, 587)
        Me.Tcl_Dados_Tpg_Principal = Lay(New TabPage With {.BackColor = SystemColors.Control, .Text = "Dados"}, Me.Tcl_Dados, "Tcl_Dados_Tpg_Principal", 4, 24, 924, 559)
        Me.Gbx_Un_Compensador_Reativo = Lay(New GroupBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .TabStop = False, .Text = "Instalação Compensadora"}, Me.Tcl_Dados_Tpg_Principal, "Gbx_Un_Compensador_Reativo", 6, 6, 909, 69)
        Me.Lbl_Id_Un_Compensador_Reativo = Lay(New Label With {.Text = "Código:"}, Me.Gbx_Un_Compensador_Reativo, "Lbl_Id_Un_Compensador_Reativo", 6, 20, 0, 15)
        Me.Txt_Id_Un_Compensador_Reativo = Lay(New TextBox With {.ReadOnly = True, .TabStop = False}, Me.Gbx_Un_Compensador_Reativo, "Txt_Id_Un_Compensador_Reativo", 73, 16, 130, 23)
        Me.Lbl_In_Un_Compensador_Reativo = Lay(New Label With {.Text = "Instalação:"}, Me.Gbx_Un_Compensador_Reativo, "Lbl_In_Un_Compensador_Reativo", 209, 20, 0, 15)
        Me.Txt_In_Un_Compensador_Reativo = Lay(New TextBox With {.MaxLength = 10}, Me.Gbx_Un_Compensador_Reativo, "Txt_In_Un_Compensador_Reativo", 278, 16, 77, 23)
        Me.Lbl_Ds_Un_Compensador_Reativo = Lay(New Label With {.Text = "Descrição:"}, Me.Gbx_Un_Compensador_Reativo, "Lbl_Ds_Un_Compensador_Reativo", 6, 45, 0, 15)
        Me.Txt_Ds_Un_Compensador_Reativo = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .MaxLength = 255}, Me.Gbx_Un_Compensador_Reativo, "Txt_Ds_Un_Compensador_Reativo", 73, 41, 830, 23)
        Me.Gbx_Os_Comercial = Lay(New GroupBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .TabStop = False, .Text = "O.S. - Comercial"}, Me.Tcl_Dados_Tpg_Principal, "Gbx_Os_Comercial", 6, 75, 909, 44)
        Me.Lbl_Sequencia_Os = Lay(New Label With {.Text = "Código:"}, Me.Gbx_Os_Comercial, "Lbl_Sequencia_Os", 6, 20, 0, 15)
        Me.Txt_Sequencia_Os = Lay(New TextBox With {.MaxLength = 20, .Text = "0", .TextAlign = HorizontalAlignment.Right}, Me.Gbx_Os_Comercial, "Txt_Sequencia_Os", 73, 16, 130, 23)
        Me.Txt_Id_Os_Comercial = Lay(New TextBox With {.ReadOnly = True, .TabStop = False}, Me.Gbx_Os_Comercial, "Txt_Id_Os_Comercial", 208, 16, 95, 23)
        Me.Txt_Id_Sub_Os_Comercial = Lay(New TextBox With {.ReadOnly = True, .TabStop = False}, Me.Gbx_Os_Comercial, "Txt_Id_Sub_Os_Comercial", 309, 16, 26, 23)
        Me.Txt_Class_Comercial = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .MaxLength = 255, .ReadOnly = True, .TabStop = False}, Me.Gbx_Os_Comercial, "Txt_Class_Comercial", 341, 16, 562, 23)
        Me.Gbx_Pat = Lay(New GroupBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .TabStop = False, .Text = "Patrimônio"}, Me.Tcl_Dados_Tpg_Principal, "Gbx_Pat", 6, 119, 909, 44)
        Me.Lbl_Id_Pat = Lay(New Label With {.Text = "Código:"}, Me.Gbx_Pat, "Lbl_Id_Pat", 6, 20, 0, 15)
        Me.Txt_Id_Pat = Lay(New TextBox, Me.Gbx_Pat, "Txt_Id_Pat", 73, 16, 130, 23)
        Me.Btn_Localiza_Pat = Lay(New Button, Me.Gbx_Pat, "Btn_Localiza_Pat", 209, 16, 23, 23)
        Me.Btn_Cadastro_Pat = Lay(New Button, Me.Gbx_Pat, "Btn_Cadastro_Pat", 232, 16, 23, 23)
        Me.Txt_Ds_Pat = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .MaxLength = 255}, Me.Gbx_Pat, "Txt_Ds_Pat", 260, 16, 447, 23)
        Me.Lbl_Dt_Inicio = Lay(New Label With {.Anchor = CType((AnchorStyles.Top Or AnchorStyles.Right), AnchorStyles), .Text = "De"}, Me.Gbx_Pat, "Lbl_Dt_Inicio", 713, 20, 0, 15)
        Me.Txt_Dt_Inicio = Lay(New TextBox With {.Anchor = CType((AnchorStyles.Top Or AnchorStyles.Right), AnchorStyles), .MaxLength = 255, .ReadOnly = True, .TabStop = False, .TextAlign = HorizontalAlignment.Center}, Me.Gbx_Pat, "Txt_Dt_Inicio", 734, 16, 72, 23)
        Me.Lbl_Dt_Termino = Lay(New Label With {.Anchor = CType((AnchorStyles.Top Or AnchorStyles.Right), AnchorStyles), .Text = "Até"}, Me.Gbx_Pat, "Lbl_Dt_Termino", 806, 20, 0, 15)
        Me.Txt_Dt_Termino = Lay(New TextBox With {.Anchor = CType((AnchorStyles.Top Or AnchorStyles.Right), AnchorStyles), .MaxLength = 255, .ReadOnly = True, .TabStop = False, .TextAlign = HorizontalAlignment.Center}, Me.Gbx_Pat, "Txt_Dt_Termino", 831, 16, 72, 23)
        Me.Gbx_Eq_Compensador_Reativo_Retirar = Lay(New GroupBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .TabStop = False, .Text = "Equipamento Compensador Reativo - Retirar"}, Me.Tcl_Dados_Tpg_Principal, "Gbx_Eq_Compensador_Reativo_Retirar", 6, 163, 909, 143)
        Me.Lbl_Id_Eq_Compensador_Reativo_Old = Lay(New Label With {.Text = "Código:"}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Lbl_Id_Eq_Compensador_Reativo_Old", 6, 20, 0, 15)
        Me.Txt_Id_Eq_Compensador_Reativo_Old = Lay(New TextBox With {.ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Txt_Id_Eq_Compensador_Reativo_Old", 73, 16, 130, 23)
        Me.Lbl_Nr_Serie_Old = Lay(New Label With {.Text = "Número:"}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Lbl_Nr_Serie_Old", 261, 20, 0, 15)
        Me.Txt_Nr_Serie_Old = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .CharacterCasing = CharacterCasing.Upper, .MaxLength = 50, .ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Txt_Nr_Serie_Old", 321, 16, 386, 23)
        Me.Lbl_Dt_Retirada = Lay(New Label With {.Anchor = CType((AnchorStyles.Top Or AnchorStyles.Right), AnchorStyles), .Text = "Retirado em:"}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Lbl_Dt_Retirada", 728, 20, 0, 15)
        Me.Dtp_Dt_Retirada = Lay(New DateTimePicker With {.Anchor = CType((AnchorStyles.Top Or AnchorStyles.Right), AnchorStyles), .Format = DateTimePickerFormat.[Short]}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Dtp_Dt_Retirada", 808, 16, 95, 23)
        Me.Lbl_Ds_Eq_Compensador_Reativo_Old = Lay(New Label With {.Text = "Descrição:"}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Lbl_Ds_Eq_Compensador_Reativo_Old", 6, 45, 0, 15)
        Me.Txt_Ds_Eq_Compensador_Reativo_Old = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .MaxLength = 255}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Txt_Ds_Eq_Compensador_Reativo_Old", 73, 41, 830, 23)
        Me.Lbl_Regiao_Old = Lay(New Label With {.Text = "Região:"}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Lbl_Regiao_Old", 6, 70, 0, 15)
        Me.Txt_Id_Regiao_Old = Lay(New TextBox With {.ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Txt_Id_Regiao_Old", 73, 66, 130, 23)
        Me.Txt_Sg_Regiao_Old = Lay(New TextBox With {.MaxLength = 2, .TextAlign = HorizontalAlignment.Right}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Txt_Sg_Regiao_Old", 209, 66, 33, 23)
        Me.Txt_Ds_Regiao_Old = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .MaxLength = 255}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Txt_Ds_Regiao_Old", 248, 66, 655, 23)
        Me.Lbl_Pat_Det_Old = Lay(New Label With {.Text = "Vida:"}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Lbl_Pat_Det_Old", 6, 95, 0, 15)
        Me.Txt_Id_Pat_Det_Old = Lay(New TextBox With {.ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Txt_Id_Pat_Det_Old", 73, 91, 130, 23)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old = Lay(New TextBox With {.BackColor = SystemColors.Control, .MaxLength = 10, .ReadOnly = True, .TabStop = False, .TextAlign = HorizontalAlignment.Right}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old", 209, 91, 33, 23)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old = Lay(New TextBox With {.BackColor = SystemColors.Control, .MaxLength = 255, .ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old", 248, 91, 136, 23)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .BackColor = SystemColors.Control, .MaxLength = 255, .ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old", 390, 91, 513, 23)
        Me.Lbl_Laudo = Lay(New Label With {.Text = "Laudo:"}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Lbl_Laudo", 6, 120, 0, 15)
        Me.Txt_Id_Laudo_Almox = Lay(New TextBox, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Txt_Id_Laudo_Almox", 73, 116, 130, 23)
        Me.Btn_Localiza_Outro_Laudo = Lay(New Button, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Btn_Localiza_Outro_Laudo", 209, 116, 23, 23)
        Me.Btn_Localiza_Outro_Laudo.Image = My.Resources.Resources._22
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Outro_Laudo, "Localiza Outro Laudo")
        Me.Txt_Ds_Laudo_Almox = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .MaxLength = 255}, Me.Gbx_Eq_Compensador_Reativo_Retirar, "Txt_Ds_Laudo_Almox", 234, 116, 669, 23)
        Me.Gbx_Eq_Compensador_Reativo_Instalar = Lay(New GroupBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .TabStop = False, .Text = "Equipamento Compensador Reativo - Instalar"}, Me.Tcl_Dados_Tpg_Principal, "Gbx_Eq_Compensador_Reativo_Instalar", 6, 306, 909, 143)
        Me.Lbl_Id_Eq_Compensador_Reativo_New = Lay(New Label With {.Text = "Código:"}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Lbl_Id_Eq_Compensador_Reativo_New", 6, 20, 0, 15)
        Me.Txt_Id_Eq_Compensador_Reativo = Lay(New TextBox With {.TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Txt_Id_Eq_Compensador_Reativo", 73, 16, 130, 23)
        Me.Btn_Localiza_Eq_Compensador_Reativo = Lay(New Button, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Btn_Localiza_Eq_Compensador_Reativo", 209, 16, 23, 23)
        Me.Btn_Cadastro_Eq_Compensador_Reativo = Lay(New Button, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Btn_Cadastro_Eq_Compensador_Reativo", 232, 16, 23, 23)
        Me.Lbl_Nr_Serie_New = Lay(New Label With {.Text = "Número:"}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Lbl_Nr_Serie_New", 261, 20, 0, 15)
        Me.Txt_Nr_Serie_New = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .CharacterCasing = CharacterCasing.Upper, .MaxLength = 50, .ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Txt_Nr_Serie_New", 321, 16, 386, 23)
        Me.Lbl_Dt_Instalacao = Lay(New Label With {.Anchor = CType((AnchorStyles.Top Or AnchorStyles.Right), AnchorStyles), .Text = "Instalado em:"}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Lbl_Dt_Instalacao", 724, 20, 0, 15)
        Me.Dtp_Dt_Instalacao = Lay(New DateTimePicker With {.Anchor = CType((AnchorStyles.Top Or AnchorStyles.Right), AnchorStyles), .Format = DateTimePickerFormat.[Short]}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Dtp_Dt_Instalacao", 808, 16, 95, 23)
        Me.Lbl_Ds_Eq_Compensador_Reativo_New = Lay(New Label With {.Text = "Descrição:"}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Lbl_Ds_Eq_Compensador_Reativo_New", 6, 45, 0, 15)
        Me.Txt_Ds_Eq_Compensador_Reativo = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .MaxLength = 255}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Txt_Ds_Eq_Compensador_Reativo", 73, 41, 830, 23)
        Me.Lbl_Regiao = Lay(New Label With {.Text = "Região:"}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Lbl_Regiao", 6, 70, 0, 15)
        Me.Txt_Id_Regiao = Lay(New TextBox With {.ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Txt_Id_Regiao", 73, 66, 130, 23)
        Me.Txt_Sg_Regiao = Lay(New TextBox With {.MaxLength = 2, .TextAlign = HorizontalAlignment.Right}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Txt_Sg_Regiao", 209, 66, 33, 23)
        Me.Txt_Ds_Regiao = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .MaxLength = 255}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Txt_Ds_Regiao", 248, 66, 655, 23)
        Me.Lbl_Pat_Det = Lay(New Label With {.Text = "Vida:"}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Lbl_Pat_Det", 6, 95, 0, 15)
        Me.Txt_Id_Pat_Det = Lay(New TextBox With {.ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Txt_Id_Pat_Det", 73, 91, 130, 23)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida = Lay(New TextBox With {.BackColor = SystemColors.Control, .MaxLength = 10, .ReadOnly = True, .TabStop = False, .TextAlign = HorizontalAlignment.Right}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Txt_Pat_Det_Modelo_Ordem_Bd_Vida", 209, 91, 33, 23)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida = Lay(New TextBox With {.BackColor = SystemColors.Control, .MaxLength = 255, .ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Txt_Pat_Det_Cod_Ordem_Bd_Vida", 248, 91, 136, 23)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .BackColor = SystemColors.Control, .MaxLength = 255, .ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Txt_Pat_Det_Sub_Ordem_Bd_Vida", 391, 91, 512, 23)
        Me.Lbl_Saida = Lay(New Label With {.Text = "Requisição:"}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Lbl_Saida", 6, 120, 0, 15)
        Me.Txt_Id_Saida_Almox = Lay(New TextBox, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Txt_Id_Saida_Almox", 73, 116, 130, 23)
        Me.Txt_Ds_Saida_Almox = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .MaxLength = 255}, Me.Gbx_Eq_Compensador_Reativo_Instalar, "Txt_Ds_Saida_Almox", 209, 116, 694, 23)
        Me.Gbx_Tipo_Motivo_Movimento = Lay(New GroupBox With {.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .TabStop = False, .Text = "Motivo"}, Me.Tcl_Dados_Tpg_Principal, "Gbx_Tipo_Motivo_Movimento", 6, 449, 909, 103)
        Me.Lbl_Tipo_Motivo_Movimento = Lay(New Label With {.Text = "Tipo:"}, Me.Gbx_Tipo_Motivo_Movimento, "Lbl_Tipo_Motivo_Movimento", 6, 20, 0, 15)
        Me.Txt_Id_Tipo_Motivo_Movimento = Lay(New TextBox, Me.Gbx_Tipo_Motivo_Movimento, "Txt_Id_Tipo_Motivo_Movimento", 52, 16, 130, 23)
        Me.Btn_Localiza_Tipo_Motivo_Movimento = Lay(New Button, Me.Gbx_Tipo_Motivo_Movimento, "Btn_Localiza_Tipo_Motivo_Movimento", 186, 16, 23, 23)
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento = Lay(New Button, Me.Gbx_Tipo_Motivo_Movimento, "Btn_Reg_Pri_Tipo_Motivo_Movimento", 209, 16, 23, 23)
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento = Lay(New Button, Me.Gbx_Tipo_Motivo_Movimento, "Btn_Reg_Ant_Tipo_Motivo_Movimento", 232, 16, 23, 23)
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento = Lay(New Button, Me.Gbx_Tipo_Motivo_Movimento, "Btn_Reg_Prox_Tipo_Motivo_Movimento", 255, 16, 23, 23)
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento = Lay(New Button, Me.Gbx_Tipo_Motivo_Movimento, "Btn_Reg_Ult_Tipo_Motivo_Movimento", 278, 16, 23, 23)
        Me.Btn_Cadastro_Tipo_Motivo_Movimento = Lay(New Button, Me.Gbx_Tipo_Motivo_Movimento, "Btn_Cadastro_Tipo_Motivo_Movimento", 301, 16, 23, 23)
        Me.Txt_Sg_Tipo_Motivo_Movimento = Lay(New TextBox With {.MaxLength = 2, .TextAlign = HorizontalAlignment.Center}, Me.Gbx_Tipo_Motivo_Movimento, "Txt_Sg_Tipo_Motivo_Movimento", 328, 16, 36, 23)
        Me.Txt_Ds_Tipo_Motivo_Movimento = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .MaxLength = 255}, Me.Gbx_Tipo_Motivo_Movimento, "Txt_Ds_Tipo_Motivo_Movimento", 370, 16, 457, 23)
        Me.Chk_Desativa = Lay(New CheckBox With {.Anchor = CType((AnchorStyles.Top Or AnchorStyles.Right), AnchorStyles), .TabStop = False, .Text = "Desativa", .UseVisualStyleBackColor = True}, Me.Gbx_Tipo_Motivo_Movimento, "Chk_Desativa", 833, 18, 0, 19)
        Me.Lbl_Observacao = Lay(New Label With {.Text = "Obs.:"}, Me.Gbx_Tipo_Motivo_Movimento, "Lbl_Observacao", 6, 45, 0, 15)
        Me.Txt_Observacao = Lay(New TextBox With {.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .MaxLength = 255, .Multiline = True, .ScrollBars = ScrollBars.Vertical}, Me.Gbx_Tipo_Motivo_Movimento, "Txt_Observacao", 52, 41, 851, 56)
        Me.Tcl_Dados_Tpg_Almoxarifado = Lay(New TabPage With {.BackColor = SystemColors.Control, .Text = "Almoxarifado"}, Me.Tcl_Dados, "Tcl_Dados_Tpg_Almoxarifado", 4, 24, 924, 559)
        Me.Gbx_Eq_Compensador_Reativo_Old = Lay(New GroupBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .TabStop = False, .Text = "Equipamento Compensador Reativo - Retirar"}, Me.Tcl_Dados_Tpg_Almoxarifado, "Gbx_Eq_Compensador_Reativo_Old", 6, 6, 911, 110)
        Me.Lbl_Tipo_Potencia_Reativa_Old = Lay(New Label With {.Text = "Pot.:"}, Me.Gbx_Eq_Compensador_Reativo_Old, "Lbl_Tipo_Potencia_Reativa_Old", 6, 20, 0, 15)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Potencia_Reativa_Old, "Tipo de potência nominal")
        Me.Txt_Id_Tipo_Potencia_Reativa_Old = Lay(New TextBox With {.ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_Old, "Txt_Id_Tipo_Potencia_Reativa_Old", 54, 16, 130, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Potencia_Reativa_Old, "Código do tipo de potência nominal")
        Me.Txt_Vl_Tipo_Potencia_Reativa_Old = Lay(New TextBox With {.BackColor = SystemColors.Control, .Enabled = False, .MaxLength = 18, .TabStop = False, .Text = "0,00", .TextAlign = HorizontalAlignment.Right}, Me.Gbx_Eq_Compensador_Reativo_Old, "Txt_Vl_Tipo_Potencia_Reativa_Old", 183, 16, 101, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_Tipo_Potencia_Reativa_Old, "Valor do tipo de potência nominal")
        Me.Txt_Ds_Tipo_Potencia_Reativa_Old = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .Enabled = False, .MaxLength = 255}, Me.Gbx_Eq_Compensador_Reativo_Old, "Txt_Ds_Tipo_Potencia_Reativa_Old", 283, 16, 621, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Potencia_Reativa_Old, "Descrição do tipo de potência nominal")
        Me.Lbl_Tipo_Compensador_Reativo_Old = Lay(New Label With {.Text = "Tipo:"}, Me.Gbx_Eq_Compensador_Reativo_Old, "Lbl_Tipo_Compensador_Reativo_Old", 6, 42, 0, 15)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Compensador_Reativo_Old, "Tipo de equipamento regulador")
        Me.Txt_Id_Tipo_Compensador_Reativo_Old = Lay(New TextBox With {.ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_Old, "Txt_Id_Tipo_Compensador_Reativo_Old", 54, 38, 130, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Compensador_Reativo_Old, "Código do tipo de equipamento regulador")
        Me.Txt_Sg_Tipo_Compensador_Reativo_Old = Lay(New TextBox With {.Enabled = False, .MaxLength = 2, .TextAlign = HorizontalAlignment.Center}, Me.Gbx_Eq_Compensador_Reativo_Old, "Txt_Sg_Tipo_Compensador_Reativo_Old", 183, 38, 43, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Sg_Tipo_Compensador_Reativo_Old, "Sigla do tipo de equipamento regulador")
        Me.Txt_Ds_Tipo_Compensador_Reativo_Old = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .Enabled = False, .MaxLength = 255}, Me.Gbx_Eq_Compensador_Reativo_Old, "Txt_Ds_Tipo_Compensador_Reativo_Old", 225, 38, 679, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Compensador_Reativo_Old, "Descrição do tipo de equipamento regulador")
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_Old = Lay(New Label With {.Text = "Elo Fusível:"}, Me.Gbx_Eq_Compensador_Reativo_Old, "Lbl_Tipo_Capacidade_Elo_Fusivel_Old", 6, 64, 0, 15)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Capacidade_Elo_Fusivel_Old, "Tipo de corrente norminal (A)")
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old = Lay(New TextBox With {.ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_Old, "Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old", 54, 60, 130, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old, "Códdigo do tipo de corrente norminal (A)")
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old = Lay(New TextBox With {.Enabled = False, .MaxLength = 18}, Me.Gbx_Eq_Compensador_Reativo_Old, "Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old", 183, 60, 101, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old, "Valor do tipo de corrente norminal (A)")
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .Enabled = False, .MaxLength = 255}, Me.Gbx_Eq_Compensador_Reativo_Old, "Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old", 283, 60, 621, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old, "Descrição do tipo de corrente norminal (A)")
        Me.Lbl_Material_Almox_Old = Lay(New Label With {.Text = "Mat.:"}, Me.Gbx_Eq_Compensador_Reativo_Old, "Lbl_Material_Almox_Old", 6, 86, 0, 15)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Material_Almox_Old, "Material no almoxarifado")
        Me.Txt_Id_Material_Almox_Old = Lay(New TextBox With {.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)), .ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_Old, "Txt_Id_Material_Almox_Old", 54, 82, 130, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Material_Almox_Old, "Código do material no almoxarifado")
        Me.Txt_Ds_Material_Almox_Old = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .Enabled = False, .MaxLength = 255}, Me.Gbx_Eq_Compensador_Reativo_Old, "Txt_Ds_Material_Almox_Old", 183, 82, 721, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Material_Almox_Old, "Descrição do material no almoxarifado")
        Me.Gbx_Laudo_Almox = Lay(New GroupBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .BackColor = SystemColors.Control, .ForeColor = Color.Red, .TabStop = False, .Text = "Laudo"}, Me.Tcl_Dados_Tpg_Almoxarifado, "Gbx_Laudo_Almox", 6, 116, 911, 165)
        Me.Lbl_Data_Laudo_Almox = Lay(New Label With {.ForeColor = SystemColors.ControlText, .Text = "Laudo:"}, Me.Gbx_Laudo_Almox, "Lbl_Data_Laudo_Almox", 6, 20, 0, 15)
        Me.Txt_Data_Laudo_Almox = Lay(New TextBox With {.ForeColor = SystemColors.ControlText, .MaxLength = 255, .ReadOnly = True, .TabStop = False, .TextAlign = HorizontalAlignment.Center}, Me.Gbx_Laudo_Almox, "Txt_Data_Laudo_Almox", 54, 16, 72, 23)
        Me.Lbl_Data_Apontamento_Laudo_Almox = Lay(New Label With {.ForeColor = SystemColors.ControlText, .Text = "Apont.:"}, Me.Gbx_Laudo_Almox, "Lbl_Data_Apontamento_Laudo_Almox", 132, 20, 0, 15)
        Me.Txt_Data_Apontamento_Laudo_Almox = Lay(New TextBox With {.ForeColor = SystemColors.ControlText, .MaxLength = 255, .ReadOnly = True, .TabStop = False, .TextAlign = HorizontalAlignment.Center}, Me.Gbx_Laudo_Almox, "Txt_Data_Apontamento_Laudo_Almox", 184, 16, 72, 23)
        Me.Lbl_Ordem_Laudo_Almox = Lay(New Label With {.ForeColor = SystemColors.ControlText, .Text = "Ordem:"}, Me.Gbx_Laudo_Almox, "Lbl_Ordem_Laudo_Almox", 262, 20, 0, 15)
        Me.Txt_Ordem_Laudo_Almox = Lay(New TextBox With {.BackColor = SystemColors.Control, .ForeColor = SystemColors.ControlText, .MaxLength = 255, .ReadOnly = True, .TabStop = False}, Me.Gbx_Laudo_Almox, "Txt_Ordem_Laudo_Almox", 315, 16, 136, 23)
        Me.Lbl_Sub_Ordem_Laudo_Almox = Lay(New Label With {.ForeColor = SystemColors.ControlText, .Text = "Sub-Ordem:"}, Me.Gbx_Laudo_Almox, "Lbl_Sub_Ordem_Laudo_Almox", 457, 20, 0, 15)
        Me.Txt_Sub_Ordem_Laudo_Almox = Lay(New TextBox With {.BackColor = SystemColors.Control, .ForeColor = SystemColors.ControlText, .MaxLength = 255, .ReadOnly = True, .TabStop = False}, Me.Gbx_Laudo_Almox, "Txt_Sub_Ordem_Laudo_Almox", 535, 16, 136, 23)
        Me.Lbl_Tipo_Ordem_Laudo_Almox = Lay(New Label With {.ForeColor = SystemColors.ControlText, .Text = "Tipo:"}, Me.Gbx_Laudo_Almox, "Lbl_Tipo_Ordem_Laudo_Almox", 677, 20, 0, 15)
        Me.Txt_Tipo_Ordem_Laudo_Almox = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .BackColor = SystemColors.Control, .ForeColor = SystemColors.ControlText, .MaxLength = 255, .ReadOnly = True, .TabStop = False}, Me.Gbx_Laudo_Almox, "Txt_Tipo_Ordem_Laudo_Almox", 716, 16, 187, 23)
        Me.Txt_Id_Ordem_Laudo_Almox = Lay(New TextBox With {.Anchor = CType((AnchorStyles.Top Or AnchorStyles.Right), AnchorStyles), .ForeColor = SystemColors.ControlText, .ReadOnly = True, .TabStop = False, .Visible = False}, Me.Gbx_Laudo_Almox, "Txt_Id_Ordem_Laudo_Almox", 876, 16, 27, 23)
        Me.Dwg_Laudo_Det_Almox = Lay(New DataGridView With {.AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .AllowUserToOrderColumns = True, .AllowUserToResizeRows = False, .Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize, .EnableHeadersVisualStyles = False, .MultiSelect = False, .ReadOnly = True, .RowHeadersVisible = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .ShowCellErrors = False, .ShowCellToolTips = False, .ShowEditingIcon = False, .ShowRowErrors = False}, Me.Gbx_Laudo_Almox, "Dwg_Laudo_Det_Almox", 7, 45, 896, 114)
        Me.Gbx_Eq_Compensador_Reativo_New = Lay(New GroupBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .TabStop = False, .Text = "Equipamento Compensador Reativo - Instalar"}, Me.Tcl_Dados_Tpg_Almoxarifado, "Gbx_Eq_Compensador_Reativo_New", 6, 281, 911, 110)
        Me.Lbl_Tipo_Potencia_Reativa_New = Lay(New Label With {.Text = "Pot.:"}, Me.Gbx_Eq_Compensador_Reativo_New, "Lbl_Tipo_Potencia_Reativa_New", 6, 20, 0, 15)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Potencia_Reativa_New, "Tipo de potência nominal")
        Me.Txt_Id_Tipo_Potencia_Reativa_New = Lay(New TextBox With {.ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_New, "Txt_Id_Tipo_Potencia_Reativa_New", 54, 16, 130, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Potencia_Reativa_New, "Código do tipo de potência nominal")
        Me.Txt_Vl_Tipo_Potencia_Reativa_New = Lay(New TextBox With {.BackColor = SystemColors.Control, .Enabled = False, .MaxLength = 18, .TabStop = False, .Text = "0,00", .TextAlign = HorizontalAlignment.Right}, Me.Gbx_Eq_Compensador_Reativo_New, "Txt_Vl_Tipo_Potencia_Reativa_New", 183, 16, 101, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_Tipo_Potencia_Reativa_New, "Valor do tipo de potência nominal")
        Me.Txt_Ds_Tipo_Potencia_Reativa_New = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .Enabled = False, .MaxLength = 255}, Me.Gbx_Eq_Compensador_Reativo_New, "Txt_Ds_Tipo_Potencia_Reativa_New", 283, 16, 621, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Potencia_Reativa_New, "Descrição do tipo de potência nominal")
        Me.Lbl_Tipo_Compensador_Reativo_New = Lay(New Label With {.Text = "Tipo:"}, Me.Gbx_Eq_Compensador_Reativo_New, "Lbl_Tipo_Compensador_Reativo_New", 6, 42, 0, 15)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Compensador_Reativo_New, "Tipo de equipamento regulador")
        Me.Txt_Id_Tipo_Compensador_Reativo_New = Lay(New TextBox With {.ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_New, "Txt_Id_Tipo_Compensador_Reativo_New", 54, 38, 130, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Compensador_Reativo_New, "Código do tipo de equipamento regulador")
        Me.Txt_Sg_Tipo_Compensador_Reativo_New = Lay(New TextBox With {.Enabled = False, .MaxLength = 2, .TextAlign = HorizontalAlignment.Center}, Me.Gbx_Eq_Compensador_Reativo_New, "Txt_Sg_Tipo_Compensador_Reativo_New", 183, 38, 43, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Sg_Tipo_Compensador_Reativo_New, "Sigla do tipo de equipamento regulador")
        Me.Txt_Ds_Tipo_Compensador_Reativo_New = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .Enabled = False, .MaxLength = 255}, Me.Gbx_Eq_Compensador_Reativo_New, "Txt_Ds_Tipo_Compensador_Reativo_New", 225, 38, 679, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Compensador_Reativo_New, "Descrição do tipo de equipamento regulador")
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_New = Lay(New Label With {.Text = "Elo Fusível:"}, Me.Gbx_Eq_Compensador_Reativo_New, "Lbl_Tipo_Capacidade_Elo_Fusivel_New", 6, 64, 0, 15)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Capacidade_Elo_Fusivel_New, "Tipo de corrente norminal (A)")
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_New = Lay(New TextBox With {.ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_New, "Txt_Id_Tipo_Capacidade_Elo_Fusivel_New", 54, 60, 130, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_New, "Código do tipo de corrente norminal (A)")
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New = Lay(New TextBox With {.Enabled = False, .MaxLength = 18}, Me.Gbx_Eq_Compensador_Reativo_New, "Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New", 183, 60, 101, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New, "Valor do tipo de corrente norminal (A)")
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .Enabled = False, .MaxLength = 255}, Me.Gbx_Eq_Compensador_Reativo_New, "Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New", 283, 60, 621, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New, "Descrição do tipo de corrente norminal (A)")
        Me.Lbl_Material_Almox_New = Lay(New Label With {.Text = "Mat.:"}, Me.Gbx_Eq_Compensador_Reativo_New, "Lbl_Material_Almox_New", 6, 86, 0, 15)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Material_Almox_New, "Material no almoxarifado")
        Me.Txt_Id_Material_Almox_New = Lay(New TextBox With {.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)), .ReadOnly = True, .TabStop = False}, Me.Gbx_Eq_Compensador_Reativo_New, "Txt_Id_Material_Almox_New", 54, 82, 130, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Material_Almox_New, "Código do material no almoxarifado")
        Me.Txt_Ds_Material_Almox_New = Lay(New TextBox With {.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .Enabled = False, .MaxLength = 255}, Me.Gbx_Eq_Compensador_Reativo_New, "Txt_Ds_Material_Almox_New", 183, 82, 721, 23)
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Material_Almox_New, "Descrição do material no almoxarifado")
        Me.Gbx_Saida_Almox = Lay(New GroupBox With {.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .BackColor = SystemColors.Control, .ForeColor = Color.Blue, .TabStop = False, .Text = "Requisição"}, Me.Tcl_Dados_Tpg_Almoxarifado, "Gbx_Saida_Almox", 6, 391, 911, 165)
        Me.Lbl_Data_Requisicao_Almox = Lay(New Label With {.ForeColor = SystemColors.ControlText, .Text = "Req.:"}, Me.Gbx_Saida_Almox, "Lbl_Data_Requisicao_Almox", 6, 20, 0, 15)
        Me.Txt_Data_Requisicao_Almox = Lay(New TextBox With {.ForeColor = SystemColors.ControlText, .MaxLength = 255, .ReadOnly = True, .TabStop = False, .TextAlign = HorizontalAlignment.Center}, Me.Gbx_Saida_Almox, "Txt_Data_Requisicao_Almox", 54, 16, 72, 23)
        Me.Lbl_Data_Saida_Almox = Lay(New Label With {.ForeColor = SystemColors.ControlText, .Text = "Saída:"}, Me.Gbx_Saida_Almox, "Lbl_Data_Saida_Almox", 132, 20, 0, 15)
        Me.Txt_Data_Saida_Almox = Lay(New TextBox With {.ForeColor = SystemColors.ControlText, .MaxLength = 255, .ReadOnly = True, .TabStop = False, .TextAlign = HorizontalAlignment.Center}, Me.Gbx_Saida_Almox, "Txt_Data_Saida_Almox", 184, 16, 72, 23)
        Me.Lbl_Ordem_Saida_Almox = Lay(New Label With {.ForeColor = SystemColors.ControlText, .Text = "Ordem:"}, Me.Gbx_Saida_Almox, "Lbl_Ordem_Saida_Almox", 262, 20, 0, 15)
        Me.Txt_Ordem_Saida_Almox = Lay(New TextBox With {.BackColor = SystemColors.Control, .ForeColor = SystemColors.ControlText, .MaxLength = 255, .ReadOnly = True, .TabStop = False}, Me.Gbx_Saida_Almox, "Txt_Ordem_Saida_Almox", 315, 16, 136, 23)
        Me.Lbl_Sub_Ordem_Saida_Almox = Lay(New Label With {.ForeColor = SystemColors.ControlText, .Text = "Sub-Ordem:"}, Me.Gbx_Saida_Almox, "Lbl_Sub_Ordem_Saida_Almox", 457, 20, 0, 15)
        Me.Txt_Sub_Ordem_Saida_Almox = Lay(New TextBox With {.BackColor = SystemColors.Control, .ForeColor = SystemColors.ControlText, .MaxLength = 255, .ReadOnly = True, .TabStop = False}, Me.Gbx_Saida_Almox, "Txt_Sub_Ordem_Saida_Almox", 535, 16, 136, 23)
        Me.Lbl_Tipo_Ordem_Saida_Almox = Lay(New Label With {.ForeColor = SystemColors.ControlText, .Text = "Tipo:"}, Me.Gbx_Saida_Almox, "Lbl_Tipo_Ordem_Saida_Almox", 677, 20, 0, 15)
        Me.Txt_Tipo_Ordem_Saida_Almox = Lay(New TextBox With {.BackColor = SystemColors.Control, .ForeColor = SystemColors.ControlText, .MaxLength = 10, .ReadOnly = True, .TabStop = False, .TextAlign = HorizontalAlignment.Center}, Me.Gbx_Saida_Almox, "Txt_Tipo_Ordem_Saida_Almox", 716, 16, 41, 23)
        Me.Txt_Id_Ordem_Saida_Almox = Lay(New TextBox With {.Anchor = CType((AnchorStyles.Top Or AnchorStyles.Right), AnchorStyles), .ForeColor = SystemColors.ControlText, .ReadOnly = True, .TabStop = False, .Visible = False}, Me.Gbx_Saida_Almox, "Txt_Id_Ordem_Saida_Almox", 878, 16, 27, 23)
        Me.Dwg_Saida_Det_Almox = Lay(New DataGridView With {.AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .AllowUserToOrderColumns = True, .AllowUserToResizeRows = False, .Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles), .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize, .EnableHeadersVisualStyles = False, .MultiSelect = False, .ReadOnly = True, .RowHeadersVisible = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .ShowCellErrors = False, .ShowCellToolTips = False, .ShowEditingIcon = False, .ShowRowErrors = False}, Me.Gbx_Saida_Almox, "Dwg_Saida_Det_Almox", 9, 45, 896, 114)
        Me.Tcl_Dados_Tpg_Validacao = Lay(New TabPage With {.BackColor = SystemColors.Control, .Text = "Validação"}, Me.Tcl_Dados, "Tcl_Dados_Tpg_Validacao", 4, 24, 924, 559)
        Me.Tlp_Validacao = Lay(New TableLayoutPanel With {.ColumnCount = 1, .Dock = DockStyle.Fill, .RowCount = 2}, Me.Tcl_Dados_Tpg_Validacao, "Tlp_Validacao", 3, 3, 918, 553)
        Me.Tlp_Validacao.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.Tlp_Validacao.RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
        Me.Tlp_Validacao.RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
        Me.Txt_Analise_Laudo = Lay(New TextBox With {.AcceptsReturn = True, .BackColor = SystemColors.Window, .Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .TabStop = False}, Me.Tlp_Validacao, "Txt_Analise_Laudo", 3, 3, 912, 270)
        Me.Tlp_Validacao.SetCellPosition(Me.Txt_Analise_Laudo, New TableLayoutPanelCellPosition(0, 0))
        Me.Txt_Analise_Requisicao = Lay(New TextBox With {.AcceptsReturn = True, .BackColor = SystemColors.Window, .Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .TabStop = False}, Me.Tlp_Validacao, "Txt_Analise_Requisicao", 3, 279, 912, 271)
        Me.Tlp_Validacao.SetCellPosition(Me.Txt_Analise_Requisicao, New TableLayoutPanelCellPosition(0, 1))
        Me.Tcl_Dados_Tpg_Laudo = Lay(New TabPage With {.BackColor = SystemColors.Control, .Text = "Laudo Técnico"}, Me.Tcl_Dados, "Tcl_Dados_Tpg_Laudo", 4, 24, 924, 559)
        Me.Gbx_Laudo = Lay(New GroupBox With {.Dock = DockStyle.Fill, .TabStop = False, .Text = "Parecer Técnico"}, Me.Tcl_Dados_Tpg_Laudo, "Gbx_Laudo", 6, 3, 912, 553)
        Me.Txt_Parecer = Lay(New TextBox With {.Dock = DockStyle.Fill, .MaxLength = 255, .Multiline = True, .ScrollBars = ScrollBars.Vertical}, Me.Gbx_Laudo, "Txt_Parecer", 6, 19, 900, 531)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.AutoScaleDimensions = New SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(937, 668)
        Me.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New Size(953, 707)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Movimento_Eq_Compensador_Reativo_Dmv"
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Movimento Equipamento Compensador Reativo"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
