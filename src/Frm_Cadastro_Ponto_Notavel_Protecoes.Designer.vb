Partial Class Frm_Cadastro_Ponto_Notavel_Protecoes
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Localiza_Pn_Estruturas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Pn_Estruturas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Pn_Estruturas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Pn_Estruturas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Pn_Estruturas = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Pn_Estruturas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Pn_Estrutura_Protecao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Pn_Estrutura_Protecao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Pn_Estrutura_Protecao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Pn_Estrutura_Protecao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Pn_Estrutura_Protecao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Pn_Estrutura_Protecao = New System.Windows.Forms.Button()
        Me.Txt_Vl_R_Aterramento = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_R_Solo = New System.Windows.Forms.TextBox()
        Me.Btn_Angulo_Texto = New System.Windows.Forms.Button()
        Me.Btn_Fixar_Texto = New System.Windows.Forms.Button()
        Me.Btn_Angulo_Desenho = New System.Windows.Forms.Button()
        Me.Btn_Fixar_Desenho = New System.Windows.Forms.Button()
        Me.Btn_No_Real = New System.Windows.Forms.Button()
        Me.Btn_No_Texto = New System.Windows.Forms.Button()
        Me.Btn_No_Desenho = New System.Windows.Forms.Button()
        Me.Tsp_Barra_Opcoes = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Barra_Opcoes_Tsb_Novo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Salvar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Excluir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Localizar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Anterior = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Proximo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Outros = New System.Windows.Forms.TabPage()
        Me.Txt_Texto = New System.Windows.Forms.TextBox()
        Me.Txt_Arquivo_Simbologia = New System.Windows.Forms.TextBox()
        Me.Dtp_Dt_Manutencao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Manutencao = New System.Windows.Forms.Label()
        Me.Lbl_Vl_R_Solo = New System.Windows.Forms.Label()
        Me.Lbl_Vl_R_Aterramento = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Movimentacao = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Inspencao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Compra = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Fabricacao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Inspencao = New System.Windows.Forms.DateTimePicker()
        Me.Dtp_Dt_Fabricacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Compra = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Movimentacao = New System.Windows.Forms.DateTimePicker()
        Me.Tcl_Dados_Tpg_Coordenadas = New System.Windows.Forms.TabPage()
        Me.Txt_T_Fixar = New System.Windows.Forms.TextBox()
        Me.Txt_D_Fixar = New System.Windows.Forms.TextBox()
        Me.Txt_T_Angulo = New System.Windows.Forms.TextBox()
        Me.Txt_D_Angulo = New System.Windows.Forms.TextBox()
        Me.Txt_T_Noy = New System.Windows.Forms.TextBox()
        Me.Lbl_T_Noy = New System.Windows.Forms.Label()
        Me.Txt_T_Nox = New System.Windows.Forms.TextBox()
        Me.Lbl_T_Nox = New System.Windows.Forms.Label()
        Me.Txt_D_Noy = New System.Windows.Forms.TextBox()
        Me.Lbl_D_Noy = New System.Windows.Forms.Label()
        Me.Txt_D_Nox = New System.Windows.Forms.TextBox()
        Me.Lbl_D_Nox = New System.Windows.Forms.Label()
        Me.Txt_R_Noy = New System.Windows.Forms.TextBox()
        Me.Lbl_R_Noy = New System.Windows.Forms.Label()
        Me.Txt_R_Nox = New System.Windows.Forms.TextBox()
        Me.Lbl_R_Nox = New System.Windows.Forms.Label()
        Me.Txt_Sg_Pn_Estrutura_Protecao = New System.Windows.Forms.TextBox()
        Me.Lbl_Pn_Estrutura_Protecao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Pn_Estrutura_Protecao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Pn_Estrutura_Protecao = New System.Windows.Forms.TextBox()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Lbl_Dt_Retirada = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Retirada = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Pn_Estruturas = New System.Windows.Forms.Label()
        Me.Txt_Id_Pn_Estruturas = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Pn_Estruturas = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Pn_Estruturas = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Ponto_Notavel = New System.Windows.Forms.TextBox()
        Me.Lbl_Ponto_Notavel = New System.Windows.Forms.Label()
        Me.Txt_Ds_Ponto_Notavel = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Ponto_Notavel = New System.Windows.Forms.TextBox()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Outros.SuspendLayout()
        Me.Tcl_Dados_Tpg_Coordenadas.SuspendLayout()
        Me.SuspendLayout()
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Localiza_Pn_Estruturas
        '
        Me.Btn_Localiza_Pn_Estruturas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Pn_Estruturas.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Pn_Estruturas.Location = New System.Drawing.Point(230, 107)
        Me.Btn_Localiza_Pn_Estruturas.Name = "Btn_Localiza_Pn_Estruturas"
        Me.Btn_Localiza_Pn_Estruturas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Pn_Estruturas.TabIndex = 37
        Me.Btn_Localiza_Pn_Estruturas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Pn_Estruturas, "Localiza")
        Me.Btn_Localiza_Pn_Estruturas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Pn_Estruturas
        '
        Me.Btn_Reg_Pri_Pn_Estruturas.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Pn_Estruturas.Location = New System.Drawing.Point(253, 107)
        Me.Btn_Reg_Pri_Pn_Estruturas.Name = "Btn_Reg_Pri_Pn_Estruturas"
        Me.Btn_Reg_Pri_Pn_Estruturas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Pn_Estruturas.TabIndex = 38
        Me.Btn_Reg_Pri_Pn_Estruturas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Pn_Estruturas, "Primeiro Registro")
        Me.Btn_Reg_Pri_Pn_Estruturas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Pn_Estruturas
        '
        Me.Btn_Reg_Ant_Pn_Estruturas.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Pn_Estruturas.Location = New System.Drawing.Point(276, 107)
        Me.Btn_Reg_Ant_Pn_Estruturas.Name = "Btn_Reg_Ant_Pn_Estruturas"
        Me.Btn_Reg_Ant_Pn_Estruturas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Pn_Estruturas.TabIndex = 39
        Me.Btn_Reg_Ant_Pn_Estruturas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Pn_Estruturas, "Registro Anterior")
        Me.Btn_Reg_Ant_Pn_Estruturas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Pn_Estruturas
        '
        Me.Btn_Reg_Prox_Pn_Estruturas.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Pn_Estruturas.Location = New System.Drawing.Point(299, 107)
        Me.Btn_Reg_Prox_Pn_Estruturas.Name = "Btn_Reg_Prox_Pn_Estruturas"
        Me.Btn_Reg_Prox_Pn_Estruturas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Pn_Estruturas.TabIndex = 40
        Me.Btn_Reg_Prox_Pn_Estruturas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Pn_Estruturas, "Próximo Registro")
        Me.Btn_Reg_Prox_Pn_Estruturas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Pn_Estruturas
        '
        Me.Btn_Reg_Ult_Pn_Estruturas.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Pn_Estruturas.Location = New System.Drawing.Point(322, 107)
        Me.Btn_Reg_Ult_Pn_Estruturas.Name = "Btn_Reg_Ult_Pn_Estruturas"
        Me.Btn_Reg_Ult_Pn_Estruturas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Pn_Estruturas.TabIndex = 41
        Me.Btn_Reg_Ult_Pn_Estruturas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Pn_Estruturas, "Último Registro")
        Me.Btn_Reg_Ult_Pn_Estruturas.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Pn_Estruturas
        '
        Me.Btn_Cadastro_Pn_Estruturas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Pn_Estruturas.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Pn_Estruturas.Location = New System.Drawing.Point(345, 107)
        Me.Btn_Cadastro_Pn_Estruturas.Name = "Btn_Cadastro_Pn_Estruturas"
        Me.Btn_Cadastro_Pn_Estruturas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Pn_Estruturas.TabIndex = 42
        Me.Btn_Cadastro_Pn_Estruturas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Pn_Estruturas, "Cadastro")
        Me.Btn_Cadastro_Pn_Estruturas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Pn_Estrutura_Protecao
        '
        Me.Btn_Reg_Ult_Pn_Estrutura_Protecao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Pn_Estrutura_Protecao.Location = New System.Drawing.Point(324, 165)
        Me.Btn_Reg_Ult_Pn_Estrutura_Protecao.Name = "Btn_Reg_Ult_Pn_Estrutura_Protecao"
        Me.Btn_Reg_Ult_Pn_Estrutura_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Pn_Estrutura_Protecao.TabIndex = 104
        Me.Btn_Reg_Ult_Pn_Estrutura_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Pn_Estrutura_Protecao, "Último Registro")
        Me.Btn_Reg_Ult_Pn_Estrutura_Protecao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Pn_Estrutura_Protecao
        '
        Me.Btn_Reg_Pri_Pn_Estrutura_Protecao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Pn_Estrutura_Protecao.Location = New System.Drawing.Point(255, 165)
        Me.Btn_Reg_Pri_Pn_Estrutura_Protecao.Name = "Btn_Reg_Pri_Pn_Estrutura_Protecao"
        Me.Btn_Reg_Pri_Pn_Estrutura_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Pn_Estrutura_Protecao.TabIndex = 101
        Me.Btn_Reg_Pri_Pn_Estrutura_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Pn_Estrutura_Protecao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Pn_Estrutura_Protecao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Pn_Estrutura_Protecao
        '
        Me.Btn_Reg_Prox_Pn_Estrutura_Protecao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Pn_Estrutura_Protecao.Location = New System.Drawing.Point(301, 165)
        Me.Btn_Reg_Prox_Pn_Estrutura_Protecao.Name = "Btn_Reg_Prox_Pn_Estrutura_Protecao"
        Me.Btn_Reg_Prox_Pn_Estrutura_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Pn_Estrutura_Protecao.TabIndex = 103
        Me.Btn_Reg_Prox_Pn_Estrutura_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Pn_Estrutura_Protecao, "Próximo Registro")
        Me.Btn_Reg_Prox_Pn_Estrutura_Protecao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Pn_Estrutura_Protecao
        '
        Me.Btn_Reg_Ant_Pn_Estrutura_Protecao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Pn_Estrutura_Protecao.Location = New System.Drawing.Point(278, 165)
        Me.Btn_Reg_Ant_Pn_Estrutura_Protecao.Name = "Btn_Reg_Ant_Pn_Estrutura_Protecao"
        Me.Btn_Reg_Ant_Pn_Estrutura_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Pn_Estrutura_Protecao.TabIndex = 102
        Me.Btn_Reg_Ant_Pn_Estrutura_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Pn_Estrutura_Protecao, "Registro Anterior")
        Me.Btn_Reg_Ant_Pn_Estrutura_Protecao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Pn_Estrutura_Protecao
        '
        Me.Btn_Cadastro_Pn_Estrutura_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Pn_Estrutura_Protecao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Pn_Estrutura_Protecao.Location = New System.Drawing.Point(347, 165)
        Me.Btn_Cadastro_Pn_Estrutura_Protecao.Name = "Btn_Cadastro_Pn_Estrutura_Protecao"
        Me.Btn_Cadastro_Pn_Estrutura_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Pn_Estrutura_Protecao.TabIndex = 105
        Me.Btn_Cadastro_Pn_Estrutura_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Pn_Estrutura_Protecao, "Cadastro")
        Me.Btn_Cadastro_Pn_Estrutura_Protecao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Pn_Estrutura_Protecao
        '
        Me.Btn_Localiza_Pn_Estrutura_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Pn_Estrutura_Protecao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Pn_Estrutura_Protecao.Location = New System.Drawing.Point(232, 165)
        Me.Btn_Localiza_Pn_Estrutura_Protecao.Name = "Btn_Localiza_Pn_Estrutura_Protecao"
        Me.Btn_Localiza_Pn_Estrutura_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Pn_Estrutura_Protecao.TabIndex = 100
        Me.Btn_Localiza_Pn_Estrutura_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Pn_Estrutura_Protecao, "Localiza")
        Me.Btn_Localiza_Pn_Estrutura_Protecao.UseVisualStyleBackColor = True
        '
        'Txt_Vl_R_Aterramento
        '
        Me.Txt_Vl_R_Aterramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_R_Aterramento.Location = New System.Drawing.Point(130, 6)
        Me.Txt_Vl_R_Aterramento.MaxLength = 20
        Me.Txt_Vl_R_Aterramento.Name = "Txt_Vl_R_Aterramento"
        Me.Txt_Vl_R_Aterramento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_R_Aterramento.TabIndex = 119
        Me.Txt_Vl_R_Aterramento.Text = "0,00000"
        Me.Txt_Vl_R_Aterramento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_R_Aterramento, "Reatância percentual do primário para o secundário(%)")
        '
        'Txt_Vl_R_Solo
        '
        Me.Txt_Vl_R_Solo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_R_Solo.Location = New System.Drawing.Point(130, 35)
        Me.Txt_Vl_R_Solo.MaxLength = 20
        Me.Txt_Vl_R_Solo.Name = "Txt_Vl_R_Solo"
        Me.Txt_Vl_R_Solo.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_R_Solo.TabIndex = 121
        Me.Txt_Vl_R_Solo.Text = "0,00000"
        Me.Txt_Vl_R_Solo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_R_Solo, "Reatância percentual do primário para o terciário(%)")
        '
        'Btn_Angulo_Texto
        '
        Me.Btn_Angulo_Texto.Image = My.Resources.Resources.Angulo16x16
        Me.Btn_Angulo_Texto.Location = New System.Drawing.Point(381, 64)
        Me.Btn_Angulo_Texto.Name = "Btn_Angulo_Texto"
        Me.Btn_Angulo_Texto.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Angulo_Texto.TabIndex = 48
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Angulo_Texto, "Aponta o Ângulo")
        Me.Btn_Angulo_Texto.UseVisualStyleBackColor = True
        '
        'Btn_Fixar_Texto
        '
        Me.Btn_Fixar_Texto.Image = My.Resources.Resources.Ancora16x16
        Me.Btn_Fixar_Texto.Location = New System.Drawing.Point(521, 64)
        Me.Btn_Fixar_Texto.Name = "Btn_Fixar_Texto"
        Me.Btn_Fixar_Texto.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Fixar_Texto.TabIndex = 50
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Fixar_Texto, "Fixar Distância das Coordenadas a Partir do Ponto")
        Me.Btn_Fixar_Texto.UseVisualStyleBackColor = True
        '
        'Btn_Angulo_Desenho
        '
        Me.Btn_Angulo_Desenho.Image = My.Resources.Resources.Angulo16x16
        Me.Btn_Angulo_Desenho.Location = New System.Drawing.Point(381, 35)
        Me.Btn_Angulo_Desenho.Name = "Btn_Angulo_Desenho"
        Me.Btn_Angulo_Desenho.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Angulo_Desenho.TabIndex = 39
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Angulo_Desenho, "Aponta o Ângulo")
        Me.Btn_Angulo_Desenho.UseVisualStyleBackColor = True
        '
        'Btn_Fixar_Desenho
        '
        Me.Btn_Fixar_Desenho.Image = My.Resources.Resources.Ancora16x16
        Me.Btn_Fixar_Desenho.Location = New System.Drawing.Point(521, 35)
        Me.Btn_Fixar_Desenho.Name = "Btn_Fixar_Desenho"
        Me.Btn_Fixar_Desenho.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Fixar_Desenho.TabIndex = 41
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Fixar_Desenho, "Fixar Distância das Coordenadas a Partir do Ponto")
        Me.Btn_Fixar_Desenho.UseVisualStyleBackColor = True
        '
        'Btn_No_Real
        '
        Me.Btn_No_Real.Image = My.Resources.Resources.Alfinete16x16
        Me.Btn_No_Real.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_No_Real.Location = New System.Drawing.Point(6, 6)
        Me.Btn_No_Real.Name = "Btn_No_Real"
        Me.Btn_No_Real.Size = New System.Drawing.Size(77, 23)
        Me.Btn_No_Real.TabIndex = 29
        Me.Btn_No_Real.Text = "P.Notável"
        Me.Btn_No_Real.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Real, "Aponta as Coordenadas (x, y) do Ponto Notável")
        Me.Btn_No_Real.UseVisualStyleBackColor = True
        '
        'Btn_No_Texto
        '
        Me.Btn_No_Texto.Image = My.Resources.Resources.Alfinete16x16
        Me.Btn_No_Texto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_No_Texto.Location = New System.Drawing.Point(6, 64)
        Me.Btn_No_Texto.Name = "Btn_No_Texto"
        Me.Btn_No_Texto.Size = New System.Drawing.Size(77, 23)
        Me.Btn_No_Texto.TabIndex = 43
        Me.Btn_No_Texto.Text = "Texto"
        Me.Btn_No_Texto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Texto, "Aponta as Coordenadas (x, y) do Texto")
        Me.Btn_No_Texto.UseVisualStyleBackColor = True
        '
        'Btn_No_Desenho
        '
        Me.Btn_No_Desenho.Image = My.Resources.Resources.Alfinete16x16
        Me.Btn_No_Desenho.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_No_Desenho.Location = New System.Drawing.Point(6, 35)
        Me.Btn_No_Desenho.Name = "Btn_No_Desenho"
        Me.Btn_No_Desenho.Size = New System.Drawing.Size(77, 23)
        Me.Btn_No_Desenho.TabIndex = 34
        Me.Btn_No_Desenho.Text = "Desenho"
        Me.Btn_No_Desenho.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_No_Desenho, "Aponta as Coordenadas (x, y) do Desenho")
        Me.Btn_No_Desenho.UseVisualStyleBackColor = True
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator3})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(925, 54)
        Me.Tsp_Barra_Opcoes.TabIndex = 2
        Me.Tsp_Barra_Opcoes.Text = "ToolStrip1"
        '
        'Tsp_Barra_Opcoes_Tsb_Novo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Image = My.Resources.Resources.add
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Name = "Tsp_Barra_Opcoes_Tsb_Novo"
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Size = New System.Drawing.Size(40, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Text = "&Novo"
        Me.Tsp_Barra_Opcoes_Tsb_Novo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Salvar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = False
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Image = My.Resources.Resources.accept
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Name = "Tsp_Barra_Opcoes_Tsb_Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Size = New System.Drawing.Size(42, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text = "&Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Excluir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = False
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Image = My.Resources.Resources.remove
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Name = "Tsp_Barra_Opcoes_Tsb_Excluir"
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text = "&Excluir"
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tss_Separator1
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Name = "Tsp_Barra_Opcoes_Tss_Separator1"
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Localizar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Image = My.Resources.Resources.search
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Name = "Tsp_Barra_Opcoes_Tsb_Localizar"
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text = "&Localizar"
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        '
        'Tsp_Barra_Opcoes_Tss_Separator2
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Name = "Tsp_Barra_Opcoes_Tss_Separator2"
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Primeiro
        '
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Image = My.Resources.Resources.seta_primeiro32x32
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Name = "Tsp_Barra_Opcoes_Tsb_Primeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Text = "P&rimeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Anterior
        '
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Image = My.Resources.Resources.seta_anterior32x32
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Name = "Tsp_Barra_Opcoes_Tsb_Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Text = "&Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Proximo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Image = My.Resources.Resources.seta_proximo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Name = "Tsp_Barra_Opcoes_Tsb_Proximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Text = "Pró&ximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Ultimo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Image = My.Resources.Resources.seta_ultimo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Name = "Tsp_Barra_Opcoes_Tsb_Ultimo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Text = "Úl&timo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'Tsp_Barra_Opcoes_Tss_Separator3
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Name = "Tsp_Barra_Opcoes_Tss_Separator3"
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Size = New System.Drawing.Size(6, 54)
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 416)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(925, 22)
        Me.Sts_Barra_Situacao.TabIndex = 5
        Me.Sts_Barra_Situacao.Text = "StatusStrip1"
        '
        'Sts_Barra_Situacao_Tssl_Data_Cadastro
        '
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Name = "Sts_Barra_Situacao_Tssl_Data_Cadastro"
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Size = New System.Drawing.Size(140, 17)
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Text = "Cadastrado em:__/__/____"
        '
        'Sts_Barra_Situacao_Tssl_Ultima_Movimentacao
        '
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Name = "Sts_Barra_Situacao_Tssl_Ultima_Movimentacao"
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Size = New System.Drawing.Size(128, 17)
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Text = "Última Movimentação:"
        '
        'Sts_Barra_Situacao_Tssl_Usuario_Data
        '
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data.Name = "Sts_Barra_Situacao_Tssl_Usuario_Data"
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data.Size = New System.Drawing.Size(0, 17)
        '
        'Gbx_Dados
        '
        Me.Gbx_Dados.Controls.Add(Me.Tcl_Dados)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Pn_Estrutura_Protecao)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Pn_Estrutura_Protecao)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Pn_Estrutura_Protecao)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Pn_Estrutura_Protecao)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Pn_Estrutura_Protecao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Pn_Estrutura_Protecao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Pn_Estrutura_Protecao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Pn_Estrutura_Protecao)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Pn_Estrutura_Protecao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Pn_Estrutura_Protecao)
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Dt_Retirada)
        Me.Gbx_Dados.Controls.Add(Me.Dtp_Dt_Retirada)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Dt_Instalacao)
        Me.Gbx_Dados.Controls.Add(Me.Dtp_Dt_Instalacao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Pn_Estruturas)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Pn_Estruturas)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Pn_Estruturas)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Pn_Estruturas)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Pn_Estruturas)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Pn_Estruturas)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Pn_Estruturas)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Pn_Estruturas)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Pn_Estruturas)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Pn_Estruturas)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Ponto_Notavel)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Ponto_Notavel)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Ponto_Notavel)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Ponto_Notavel)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Location = New System.Drawing.Point(9, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(910, 356)
        Me.Gbx_Dados.TabIndex = 6
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Ponto Notável Proteções"
        '
        'Tcl_Dados
        '
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Outros)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Coordenadas)
        Me.Tcl_Dados.Location = New System.Drawing.Point(9, 223)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(894, 128)
        Me.Tcl_Dados.TabIndex = 108
        '
        'Tcl_Dados_Tpg_Outros
        '
        Me.Tcl_Dados_Tpg_Outros.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Texto)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Arquivo_Simbologia)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Manutencao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_R_Aterramento)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Manutencao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Vl_R_Solo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Vl_R_Aterramento)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Movimentacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_R_Solo)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Inspencao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Compra)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Fabricacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Inspencao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Fabricacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Dt_Compra)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dtp_Dt_Movimentacao)
        Me.Tcl_Dados_Tpg_Outros.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Outros.Name = "Tcl_Dados_Tpg_Outros"
        Me.Tcl_Dados_Tpg_Outros.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Outros.Size = New System.Drawing.Size(886, 100)
        Me.Tcl_Dados_Tpg_Outros.TabIndex = 0
        Me.Tcl_Dados_Tpg_Outros.Text = "Outros"
        '
        'Txt_Texto
        '
        Me.Txt_Texto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Texto.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Texto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Texto.Location = New System.Drawing.Point(740, 42)
        Me.Txt_Texto.MaxLength = 255
        Me.Txt_Texto.Name = "Txt_Texto"
        Me.Txt_Texto.ReadOnly = True
        Me.Txt_Texto.Size = New System.Drawing.Size(139, 23)
        Me.Txt_Texto.TabIndex = 123
        Me.Txt_Texto.TabStop = False
        '
        'Txt_Arquivo_Simbologia
        '
        Me.Txt_Arquivo_Simbologia.Location = New System.Drawing.Point(740, 71)
        Me.Txt_Arquivo_Simbologia.Name = "Txt_Arquivo_Simbologia"
        Me.Txt_Arquivo_Simbologia.ReadOnly = True
        Me.Txt_Arquivo_Simbologia.Size = New System.Drawing.Size(139, 23)
        Me.Txt_Arquivo_Simbologia.TabIndex = 122
        '
        'Dtp_Dt_Manutencao
        '
        Me.Dtp_Dt_Manutencao.Enabled = False
        Me.Dtp_Dt_Manutencao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Manutencao.Location = New System.Drawing.Point(530, 35)
        Me.Dtp_Dt_Manutencao.Name = "Dtp_Dt_Manutencao"
        Me.Dtp_Dt_Manutencao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Manutencao.TabIndex = 117
        Me.Dtp_Dt_Manutencao.TabStop = False
        '
        'Lbl_Dt_Manutencao
        '
        Me.Lbl_Dt_Manutencao.AutoSize = True
        Me.Lbl_Dt_Manutencao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Manutencao.Location = New System.Drawing.Point(447, 39)
        Me.Lbl_Dt_Manutencao.Name = "Lbl_Dt_Manutencao"
        Me.Lbl_Dt_Manutencao.Size = New System.Drawing.Size(77, 15)
        Me.Lbl_Dt_Manutencao.TabIndex = 116
        Me.Lbl_Dt_Manutencao.Text = "Manutenção:"
        Me.Lbl_Dt_Manutencao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_R_Solo
        '
        Me.Lbl_Vl_R_Solo.AutoSize = True
        Me.Lbl_Vl_R_Solo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_R_Solo.Location = New System.Drawing.Point(9, 39)
        Me.Lbl_Vl_R_Solo.Name = "Lbl_Vl_R_Solo"
        Me.Lbl_Vl_R_Solo.Size = New System.Drawing.Size(111, 15)
        Me.Lbl_Vl_R_Solo.TabIndex = 120
        Me.Lbl_Vl_R_Solo.Text = "Vlr.Resistência Solo:"
        Me.Lbl_Vl_R_Solo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Vl_R_Aterramento
        '
        Me.Lbl_Vl_R_Aterramento.AutoSize = True
        Me.Lbl_Vl_R_Aterramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_R_Aterramento.Location = New System.Drawing.Point(9, 10)
        Me.Lbl_Vl_R_Aterramento.Name = "Lbl_Vl_R_Aterramento"
        Me.Lbl_Vl_R_Aterramento.Size = New System.Drawing.Size(115, 15)
        Me.Lbl_Vl_R_Aterramento.TabIndex = 118
        Me.Lbl_Vl_R_Aterramento.Text = "Vlr.Res.Aterramento:"
        Me.Lbl_Vl_R_Aterramento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Movimentacao
        '
        Me.Lbl_Dt_Movimentacao.AutoSize = True
        Me.Lbl_Dt_Movimentacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Movimentacao.Location = New System.Drawing.Point(631, 10)
        Me.Lbl_Dt_Movimentacao.Name = "Lbl_Dt_Movimentacao"
        Me.Lbl_Dt_Movimentacao.Size = New System.Drawing.Size(90, 15)
        Me.Lbl_Dt_Movimentacao.TabIndex = 110
        Me.Lbl_Dt_Movimentacao.Text = "Movimentação:"
        Me.Lbl_Dt_Movimentacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Inspencao
        '
        Me.Lbl_Dt_Inspencao.AutoSize = True
        Me.Lbl_Dt_Inspencao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Inspencao.Location = New System.Drawing.Point(269, 37)
        Me.Lbl_Dt_Inspencao.Name = "Lbl_Dt_Inspencao"
        Me.Lbl_Dt_Inspencao.Size = New System.Drawing.Size(64, 15)
        Me.Lbl_Dt_Inspencao.TabIndex = 108
        Me.Lbl_Dt_Inspencao.Text = "Inspenção:"
        Me.Lbl_Dt_Inspencao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Compra
        '
        Me.Dtp_Dt_Compra.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Compra.Location = New System.Drawing.Point(530, 6)
        Me.Dtp_Dt_Compra.Name = "Dtp_Dt_Compra"
        Me.Dtp_Dt_Compra.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Compra.TabIndex = 113
        '
        'Lbl_Dt_Fabricacao
        '
        Me.Lbl_Dt_Fabricacao.AutoSize = True
        Me.Lbl_Dt_Fabricacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Fabricacao.Location = New System.Drawing.Point(266, 10)
        Me.Lbl_Dt_Fabricacao.Name = "Lbl_Dt_Fabricacao"
        Me.Lbl_Dt_Fabricacao.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_Dt_Fabricacao.TabIndex = 114
        Me.Lbl_Dt_Fabricacao.Text = "Fabricação:"
        Me.Lbl_Dt_Fabricacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Inspencao
        '
        Me.Dtp_Dt_Inspencao.Enabled = False
        Me.Dtp_Dt_Inspencao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Inspencao.Location = New System.Drawing.Point(346, 33)
        Me.Dtp_Dt_Inspencao.Name = "Dtp_Dt_Inspencao"
        Me.Dtp_Dt_Inspencao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Inspencao.TabIndex = 109
        '
        'Dtp_Dt_Fabricacao
        '
        Me.Dtp_Dt_Fabricacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Fabricacao.Location = New System.Drawing.Point(346, 6)
        Me.Dtp_Dt_Fabricacao.Name = "Dtp_Dt_Fabricacao"
        Me.Dtp_Dt_Fabricacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Fabricacao.TabIndex = 115
        '
        'Lbl_Dt_Compra
        '
        Me.Lbl_Dt_Compra.AutoSize = True
        Me.Lbl_Dt_Compra.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Compra.Location = New System.Drawing.Point(471, 10)
        Me.Lbl_Dt_Compra.Name = "Lbl_Dt_Compra"
        Me.Lbl_Dt_Compra.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Dt_Compra.TabIndex = 112
        Me.Lbl_Dt_Compra.Text = "Compra:"
        Me.Lbl_Dt_Compra.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Movimentacao
        '
        Me.Dtp_Dt_Movimentacao.Enabled = False
        Me.Dtp_Dt_Movimentacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Movimentacao.Location = New System.Drawing.Point(727, 6)
        Me.Dtp_Dt_Movimentacao.Name = "Dtp_Dt_Movimentacao"
        Me.Dtp_Dt_Movimentacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Movimentacao.TabIndex = 111
        Me.Dtp_Dt_Movimentacao.TabStop = False
        '
        'Tcl_Dados_Tpg_Coordenadas
        '
        Me.Tcl_Dados_Tpg_Coordenadas.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_T_Fixar)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_D_Fixar)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_T_Angulo)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_D_Angulo)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_T_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_T_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_T_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_T_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_D_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_D_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_D_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_D_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_R_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_R_Noy)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Txt_R_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Lbl_R_Nox)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Angulo_Texto)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Fixar_Texto)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Angulo_Desenho)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_Fixar_Desenho)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Real)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Texto)
        Me.Tcl_Dados_Tpg_Coordenadas.Controls.Add(Me.Btn_No_Desenho)
        Me.Tcl_Dados_Tpg_Coordenadas.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Coordenadas.Name = "Tcl_Dados_Tpg_Coordenadas"
        Me.Tcl_Dados_Tpg_Coordenadas.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Coordenadas.Size = New System.Drawing.Size(886, 100)
        Me.Tcl_Dados_Tpg_Coordenadas.TabIndex = 1
        Me.Tcl_Dados_Tpg_Coordenadas.Text = "Coordenadas"
        '
        'Txt_T_Fixar
        '
        Me.Txt_T_Fixar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Fixar.Location = New System.Drawing.Point(544, 64)
        Me.Txt_T_Fixar.MaxLength = 20
        Me.Txt_T_Fixar.Name = "Txt_T_Fixar"
        Me.Txt_T_Fixar.Size = New System.Drawing.Size(111, 23)
        Me.Txt_T_Fixar.TabIndex = 51
        Me.Txt_T_Fixar.Text = "3"
        Me.Txt_T_Fixar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_D_Fixar
        '
        Me.Txt_D_Fixar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_D_Fixar.Location = New System.Drawing.Point(544, 35)
        Me.Txt_D_Fixar.MaxLength = 20
        Me.Txt_D_Fixar.Name = "Txt_D_Fixar"
        Me.Txt_D_Fixar.Size = New System.Drawing.Size(111, 23)
        Me.Txt_D_Fixar.TabIndex = 42
        Me.Txt_D_Fixar.Text = "3"
        Me.Txt_D_Fixar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_T_Angulo
        '
        Me.Txt_T_Angulo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Angulo.Location = New System.Drawing.Point(404, 64)
        Me.Txt_T_Angulo.MaxLength = 20
        Me.Txt_T_Angulo.Name = "Txt_T_Angulo"
        Me.Txt_T_Angulo.Size = New System.Drawing.Size(111, 23)
        Me.Txt_T_Angulo.TabIndex = 49
        Me.Txt_T_Angulo.Text = "0,00"
        Me.Txt_T_Angulo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_D_Angulo
        '
        Me.Txt_D_Angulo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_D_Angulo.Location = New System.Drawing.Point(404, 35)
        Me.Txt_D_Angulo.MaxLength = 20
        Me.Txt_D_Angulo.Name = "Txt_D_Angulo"
        Me.Txt_D_Angulo.Size = New System.Drawing.Size(111, 23)
        Me.Txt_D_Angulo.TabIndex = 40
        Me.Txt_D_Angulo.Text = "0,00"
        Me.Txt_D_Angulo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_T_Noy
        '
        Me.Txt_T_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Noy.Location = New System.Drawing.Point(255, 64)
        Me.Txt_T_Noy.MaxLength = 20
        Me.Txt_T_Noy.Name = "Txt_T_Noy"
        Me.Txt_T_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_T_Noy.TabIndex = 47
        Me.Txt_T_Noy.Text = "0,000"
        Me.Txt_T_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_T_Noy
        '
        Me.Lbl_T_Noy.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_T_Noy.AutoSize = True
        Me.Lbl_T_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_T_Noy.Location = New System.Drawing.Point(232, 68)
        Me.Lbl_T_Noy.Name = "Lbl_T_Noy"
        Me.Lbl_T_Noy.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_T_Noy.TabIndex = 46
        Me.Lbl_T_Noy.Text = "Y:"
        Me.Lbl_T_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_T_Nox
        '
        Me.Txt_T_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Nox.Location = New System.Drawing.Point(112, 64)
        Me.Txt_T_Nox.MaxLength = 20
        Me.Txt_T_Nox.Name = "Txt_T_Nox"
        Me.Txt_T_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_T_Nox.TabIndex = 45
        Me.Txt_T_Nox.Text = "0,000"
        Me.Txt_T_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_T_Nox
        '
        Me.Lbl_T_Nox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_T_Nox.AutoSize = True
        Me.Lbl_T_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_T_Nox.Location = New System.Drawing.Point(89, 68)
        Me.Lbl_T_Nox.Name = "Lbl_T_Nox"
        Me.Lbl_T_Nox.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_T_Nox.TabIndex = 44
        Me.Lbl_T_Nox.Text = "X:"
        Me.Lbl_T_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_D_Noy
        '
        Me.Txt_D_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_D_Noy.Location = New System.Drawing.Point(255, 35)
        Me.Txt_D_Noy.MaxLength = 20
        Me.Txt_D_Noy.Name = "Txt_D_Noy"
        Me.Txt_D_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_D_Noy.TabIndex = 38
        Me.Txt_D_Noy.Text = "0,000"
        Me.Txt_D_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_D_Noy
        '
        Me.Lbl_D_Noy.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_D_Noy.AutoSize = True
        Me.Lbl_D_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_D_Noy.Location = New System.Drawing.Point(232, 39)
        Me.Lbl_D_Noy.Name = "Lbl_D_Noy"
        Me.Lbl_D_Noy.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_D_Noy.TabIndex = 37
        Me.Lbl_D_Noy.Text = "Y:"
        Me.Lbl_D_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_D_Nox
        '
        Me.Txt_D_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_D_Nox.Location = New System.Drawing.Point(112, 35)
        Me.Txt_D_Nox.MaxLength = 20
        Me.Txt_D_Nox.Name = "Txt_D_Nox"
        Me.Txt_D_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_D_Nox.TabIndex = 36
        Me.Txt_D_Nox.Text = "0,000"
        Me.Txt_D_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_D_Nox
        '
        Me.Lbl_D_Nox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_D_Nox.AutoSize = True
        Me.Lbl_D_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_D_Nox.Location = New System.Drawing.Point(89, 39)
        Me.Lbl_D_Nox.Name = "Lbl_D_Nox"
        Me.Lbl_D_Nox.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_D_Nox.TabIndex = 35
        Me.Lbl_D_Nox.Text = "X:"
        Me.Lbl_D_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_R_Noy
        '
        Me.Txt_R_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_R_Noy.Location = New System.Drawing.Point(255, 6)
        Me.Txt_R_Noy.MaxLength = 20
        Me.Txt_R_Noy.Name = "Txt_R_Noy"
        Me.Txt_R_Noy.ReadOnly = True
        Me.Txt_R_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_R_Noy.TabIndex = 33
        Me.Txt_R_Noy.Text = "0,000"
        Me.Txt_R_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_R_Noy
        '
        Me.Lbl_R_Noy.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_R_Noy.AutoSize = True
        Me.Lbl_R_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_R_Noy.Location = New System.Drawing.Point(232, 10)
        Me.Lbl_R_Noy.Name = "Lbl_R_Noy"
        Me.Lbl_R_Noy.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_R_Noy.TabIndex = 32
        Me.Lbl_R_Noy.Text = "Y:"
        Me.Lbl_R_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_R_Nox
        '
        Me.Txt_R_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_R_Nox.Location = New System.Drawing.Point(112, 6)
        Me.Txt_R_Nox.MaxLength = 20
        Me.Txt_R_Nox.Name = "Txt_R_Nox"
        Me.Txt_R_Nox.ReadOnly = True
        Me.Txt_R_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_R_Nox.TabIndex = 31
        Me.Txt_R_Nox.Text = "0,000"
        Me.Txt_R_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_R_Nox
        '
        Me.Lbl_R_Nox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_R_Nox.AutoSize = True
        Me.Lbl_R_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_R_Nox.Location = New System.Drawing.Point(89, 10)
        Me.Lbl_R_Nox.Name = "Lbl_R_Nox"
        Me.Lbl_R_Nox.Size = New System.Drawing.Size(17, 15)
        Me.Lbl_R_Nox.TabIndex = 30
        Me.Lbl_R_Nox.Text = "X:"
        Me.Lbl_R_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Pn_Estrutura_Protecao
        '
        Me.Txt_Sg_Pn_Estrutura_Protecao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Pn_Estrutura_Protecao.Enabled = False
        Me.Txt_Sg_Pn_Estrutura_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Pn_Estrutura_Protecao.Location = New System.Drawing.Point(374, 165)
        Me.Txt_Sg_Pn_Estrutura_Protecao.MaxLength = 4
        Me.Txt_Sg_Pn_Estrutura_Protecao.Name = "Txt_Sg_Pn_Estrutura_Protecao"
        Me.Txt_Sg_Pn_Estrutura_Protecao.Size = New System.Drawing.Size(529, 23)
        Me.Txt_Sg_Pn_Estrutura_Protecao.TabIndex = 106
        Me.Txt_Sg_Pn_Estrutura_Protecao.TabStop = False
        '
        'Lbl_Pn_Estrutura_Protecao
        '
        Me.Lbl_Pn_Estrutura_Protecao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Pn_Estrutura_Protecao.AutoSize = True
        Me.Lbl_Pn_Estrutura_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pn_Estrutura_Protecao.Location = New System.Drawing.Point(6, 169)
        Me.Lbl_Pn_Estrutura_Protecao.Name = "Lbl_Pn_Estrutura_Protecao"
        Me.Lbl_Pn_Estrutura_Protecao.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Pn_Estrutura_Protecao.TabIndex = 98
        Me.Lbl_Pn_Estrutura_Protecao.Text = "Proteção:"
        Me.Lbl_Pn_Estrutura_Protecao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Pn_Estrutura_Protecao
        '
        Me.Txt_Ds_Pn_Estrutura_Protecao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Pn_Estrutura_Protecao.Enabled = False
        Me.Txt_Ds_Pn_Estrutura_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Pn_Estrutura_Protecao.Location = New System.Drawing.Point(9, 194)
        Me.Txt_Ds_Pn_Estrutura_Protecao.MaxLength = 255
        Me.Txt_Ds_Pn_Estrutura_Protecao.Name = "Txt_Ds_Pn_Estrutura_Protecao"
        Me.Txt_Ds_Pn_Estrutura_Protecao.Size = New System.Drawing.Size(894, 23)
        Me.Txt_Ds_Pn_Estrutura_Protecao.TabIndex = 107
        Me.Txt_Ds_Pn_Estrutura_Protecao.TabStop = False
        '
        'Txt_Id_Pn_Estrutura_Protecao
        '
        Me.Txt_Id_Pn_Estrutura_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pn_Estrutura_Protecao.Location = New System.Drawing.Point(98, 165)
        Me.Txt_Id_Pn_Estrutura_Protecao.MaxLength = 20
        Me.Txt_Id_Pn_Estrutura_Protecao.Name = "Txt_Id_Pn_Estrutura_Protecao"
        Me.Txt_Id_Pn_Estrutura_Protecao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pn_Estrutura_Protecao.TabIndex = 99
        Me.Txt_Id_Pn_Estrutura_Protecao.Text = "0"
        Me.Txt_Id_Pn_Estrutura_Protecao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Chk_Ativo
        '
        Me.Chk_Ativo.AutoSize = True
        Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Ativo.Checked = True
        Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ativo.Enabled = False
        Me.Chk_Ativo.Location = New System.Drawing.Point(846, 22)
        Me.Chk_Ativo.Name = "Chk_Ativo"
        Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
        Me.Chk_Ativo.TabIndex = 97
        Me.Chk_Ativo.TabStop = False
        Me.Chk_Ativo.Text = "Ativo:"
        Me.Chk_Ativo.UseVisualStyleBackColor = True
        '
        'Lbl_Dt_Retirada
        '
        Me.Lbl_Dt_Retirada.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirada.AutoSize = True
        Me.Lbl_Dt_Retirada.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirada.Location = New System.Drawing.Point(665, 24)
        Me.Lbl_Dt_Retirada.Name = "Lbl_Dt_Retirada"
        Me.Lbl_Dt_Retirada.Size = New System.Drawing.Size(74, 15)
        Me.Lbl_Dt_Retirada.TabIndex = 94
        Me.Lbl_Dt_Retirada.Text = "Retirado em:"
        Me.Lbl_Dt_Retirada.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Retirada
        '
        Me.Dtp_Dt_Retirada.Enabled = False
        Me.Dtp_Dt_Retirada.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Retirada.Location = New System.Drawing.Point(745, 20)
        Me.Dtp_Dt_Retirada.Name = "Dtp_Dt_Retirada"
        Me.Dtp_Dt_Retirada.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Retirada.TabIndex = 93
        '
        'Lbl_Dt_Instalacao
        '
        Me.Lbl_Dt_Instalacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao.AutoSize = True
        Me.Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao.Location = New System.Drawing.Point(480, 24)
        Me.Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
        Me.Lbl_Dt_Instalacao.Size = New System.Drawing.Size(78, 15)
        Me.Lbl_Dt_Instalacao.TabIndex = 96
        Me.Lbl_Dt_Instalacao.Text = "Instalado em:"
        Me.Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Instalacao
        '
        Me.Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Instalacao.Location = New System.Drawing.Point(564, 20)
        Me.Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
        Me.Dtp_Dt_Instalacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Instalacao.TabIndex = 95
        '
        'Lbl_Pn_Estruturas
        '
        Me.Lbl_Pn_Estruturas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Pn_Estruturas.AutoSize = True
        Me.Lbl_Pn_Estruturas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pn_Estruturas.Location = New System.Drawing.Point(6, 111)
        Me.Lbl_Pn_Estruturas.Name = "Lbl_Pn_Estruturas"
        Me.Lbl_Pn_Estruturas.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Pn_Estruturas.TabIndex = 35
        Me.Lbl_Pn_Estruturas.Text = "Estrutura:"
        Me.Lbl_Pn_Estruturas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Pn_Estruturas
        '
        Me.Txt_Id_Pn_Estruturas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pn_Estruturas.Location = New System.Drawing.Point(98, 107)
        Me.Txt_Id_Pn_Estruturas.MaxLength = 20
        Me.Txt_Id_Pn_Estruturas.Name = "Txt_Id_Pn_Estruturas"
        Me.Txt_Id_Pn_Estruturas.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pn_Estruturas.TabIndex = 36
        Me.Txt_Id_Pn_Estruturas.Text = "0"
        Me.Txt_Id_Pn_Estruturas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Pn_Estruturas
        '
        Me.Txt_Sg_Pn_Estruturas.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Pn_Estruturas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Pn_Estruturas.Location = New System.Drawing.Point(372, 107)
        Me.Txt_Sg_Pn_Estruturas.MaxLength = 50
        Me.Txt_Sg_Pn_Estruturas.Name = "Txt_Sg_Pn_Estruturas"
        Me.Txt_Sg_Pn_Estruturas.ReadOnly = True
        Me.Txt_Sg_Pn_Estruturas.Size = New System.Drawing.Size(531, 23)
        Me.Txt_Sg_Pn_Estruturas.TabIndex = 43
        Me.Txt_Sg_Pn_Estruturas.TabStop = False
        '
        'Txt_Ds_Pn_Estruturas
        '
        Me.Txt_Ds_Pn_Estruturas.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Pn_Estruturas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Pn_Estruturas.Location = New System.Drawing.Point(9, 136)
        Me.Txt_Ds_Pn_Estruturas.MaxLength = 255
        Me.Txt_Ds_Pn_Estruturas.Name = "Txt_Ds_Pn_Estruturas"
        Me.Txt_Ds_Pn_Estruturas.ReadOnly = True
        Me.Txt_Ds_Pn_Estruturas.Size = New System.Drawing.Size(894, 23)
        Me.Txt_Ds_Pn_Estruturas.TabIndex = 44
        Me.Txt_Ds_Pn_Estruturas.TabStop = False
        '
        'Txt_Sg_Ponto_Notavel
        '
        Me.Txt_Sg_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ponto_Notavel.Location = New System.Drawing.Point(234, 49)
        Me.Txt_Sg_Ponto_Notavel.MaxLength = 20
        Me.Txt_Sg_Ponto_Notavel.Name = "Txt_Sg_Ponto_Notavel"
        Me.Txt_Sg_Ponto_Notavel.ReadOnly = True
        Me.Txt_Sg_Ponto_Notavel.Size = New System.Drawing.Size(669, 23)
        Me.Txt_Sg_Ponto_Notavel.TabIndex = 33
        Me.Txt_Sg_Ponto_Notavel.TabStop = False
        '
        'Lbl_Ponto_Notavel
        '
        Me.Lbl_Ponto_Notavel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Ponto_Notavel.AutoSize = True
        Me.Lbl_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ponto_Notavel.Location = New System.Drawing.Point(6, 53)
        Me.Lbl_Ponto_Notavel.Name = "Lbl_Ponto_Notavel"
        Me.Lbl_Ponto_Notavel.Size = New System.Drawing.Size(86, 15)
        Me.Lbl_Ponto_Notavel.TabIndex = 29
        Me.Lbl_Ponto_Notavel.Text = "Ponto Notável:"
        Me.Lbl_Ponto_Notavel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Ponto_Notavel
        '
        Me.Txt_Ds_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Ponto_Notavel.Location = New System.Drawing.Point(9, 78)
        Me.Txt_Ds_Ponto_Notavel.MaxLength = 255
        Me.Txt_Ds_Ponto_Notavel.Name = "Txt_Ds_Ponto_Notavel"
        Me.Txt_Ds_Ponto_Notavel.ReadOnly = True
        Me.Txt_Ds_Ponto_Notavel.Size = New System.Drawing.Size(894, 23)
        Me.Txt_Ds_Ponto_Notavel.TabIndex = 34
        Me.Txt_Ds_Ponto_Notavel.TabStop = False
        '
        'Txt_Id_Ponto_Notavel
        '
        Me.Txt_Id_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ponto_Notavel.Location = New System.Drawing.Point(98, 49)
        Me.Txt_Id_Ponto_Notavel.MaxLength = 20
        Me.Txt_Id_Ponto_Notavel.Name = "Txt_Id_Ponto_Notavel"
        Me.Txt_Id_Ponto_Notavel.ReadOnly = True
        Me.Txt_Id_Ponto_Notavel.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Ponto_Notavel.TabIndex = 30
        Me.Txt_Id_Ponto_Notavel.TabStop = False
        Me.Txt_Id_Ponto_Notavel.Text = "0"
        Me.Txt_Id_Ponto_Notavel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id
        '
        Me.Txt_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id.Location = New System.Drawing.Point(98, 20)
        Me.Txt_Id.MaxLength = 20
        Me.Txt_Id.Name = "Txt_Id"
        Me.Txt_Id.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id.TabIndex = 3
        Me.Txt_Id.Text = "0"
        Me.Txt_Id.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id
        '
        Me.Lbl_Id.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Id.AutoSize = True
        Me.Lbl_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id.Location = New System.Drawing.Point(6, 23)
        Me.Lbl_Id.Name = "Lbl_Id"
        Me.Lbl_Id.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id.TabIndex = 2
        Me.Lbl_Id.Text = "Código:"
        Me.Lbl_Id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frm_Cadastro_Ponto_Notavel_Protecoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(925, 438)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Cadastro_Ponto_Notavel_Protecoes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro Ponto Notável Proteções"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Outros.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Outros.PerformLayout()
        Me.Tcl_Dados_Tpg_Coordenadas.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Coordenadas.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
