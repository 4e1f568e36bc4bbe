Partial Class frm_Montar_Atributos
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Montar_Atributos))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Teste1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Teste2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Reg_Ult_ = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_ = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_ = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_ = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_ = New System.Windows.Forms.Button()
        Me.Btn_Localiza_ = New System.Windows.Forms.Button()
        Me.btn_Reg_Ult_Material_Neutro = New System.Windows.Forms.Button()
        Me.btn_Reg_Pri_Material_Neutro = New System.Windows.Forms.Button()
        Me.btn_Reg_Prox_Material_Neutro = New System.Windows.Forms.Button()
        Me.btn_Reg_Ant_Material_Neutro = New System.Windows.Forms.Button()
        Me.btn_Cadastro_Material_Neutro = New System.Windows.Forms.Button()
        Me.btn_Localiza_Material_Neutro = New System.Windows.Forms.Button()
        Me.btn_Reg_Ult_Material_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Reg_Pri_Material_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Reg_Prox_Material_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ant_Material_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Cadastro_Material_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Localiza_Material_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ult_Material_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Reg_Pri_Material_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Reg_Prox_Material_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ant_Material_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Cadastro_Material_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Localiza_Material_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ult_Material_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Reg_Pri_Material_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Reg_Prox_Material_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ant_Material_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Cadastro_Material_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Localiza_Material_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ult_Isolacao_Neutro = New System.Windows.Forms.Button()
        Me.btn_Reg_Pri_Isolacao_Neutro = New System.Windows.Forms.Button()
        Me.btn_Reg_Prox_Isolacao_Neutro = New System.Windows.Forms.Button()
        Me.btn_Reg_Ant_Isolacao_Neutro = New System.Windows.Forms.Button()
        Me.btn_Cadastro_Isolacao_Neutro = New System.Windows.Forms.Button()
        Me.btn_Localiza_Isolacao_Neutro = New System.Windows.Forms.Button()
        Me.btn_Reg_Ult_Isolacao_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Reg_Pri_Isolacao_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Reg_Prox_Isolacao_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ant_Isolacao_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Cadastro_Isolacao_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Localiza_Isolacao_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ult_Isolacao_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Reg_Pri_Isolacao_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Reg_Prox_Isolacao_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ant_Isolacao_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Cadastro_Isolacao_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Localiza_Isolacao_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ult_Isolacao_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Reg_Pri_Isolacao_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Reg_Prox_Isolacao_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ant_Isolacao_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Cadastro_Isolacao_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Localiza_Isolacao_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ult_Bitola_Neutro = New System.Windows.Forms.Button()
        Me.btn_Reg_Pri_Bitola_Neutro = New System.Windows.Forms.Button()
        Me.btn_Reg_Prox_Bitola_Neutro = New System.Windows.Forms.Button()
        Me.btn_Reg_Ant_Bitola_Neutro = New System.Windows.Forms.Button()
        Me.btn_Cadastro_Bitola_Neutro = New System.Windows.Forms.Button()
        Me.btn_Localiza_Bitola_Neutro = New System.Windows.Forms.Button()
        Me.btn_Reg_Ult_Bitola_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Reg_Pri_Bitola_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Reg_Prox_Bitola_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ant_Bitola_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Cadastro_Bitola_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Localiza_Bitola_Fase_3 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ult_Bitola_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Reg_Pri_Bitola_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Reg_Prox_Bitola_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ant_Bitola_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Cadastro_Bitola_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Localiza_Bitola_Fase_2 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ult_Bitola_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Reg_Pri_Bitola_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Reg_Prox_Bitola_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ant_Bitola_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Cadastro_Bitola_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Localiza_Bitola_Fase_1 = New System.Windows.Forms.Button()
        Me.btn_Reg_Ult_Tipo_Classe = New System.Windows.Forms.Button()
        Me.btn_Reg_Pri_Tipo_Classe = New System.Windows.Forms.Button()
        Me.btn_Reg_Prox_Tipo_Classe = New System.Windows.Forms.Button()
        Me.btn_Reg_Ant_Tipo_Classe = New System.Windows.Forms.Button()
        Me.btn_Cadastro_Tipo_Classe = New System.Windows.Forms.Button()
        Me.btn_Localiza_Tipo_Classe = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Un_Consumidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Un_Consumidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Un_Consumidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Un_Consumidor = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Un_Consumidor = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Un_Consumidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Material_Almox = New System.Windows.Forms.Button()
        Me.Txt_Sg_ = New System.Windows.Forms.TextBox()
        Me.Lbl_ = New System.Windows.Forms.Label()
        Me.Txt_Ds_ = New System.Windows.Forms.TextBox()
        Me.Txt_Id_ = New System.Windows.Forms.TextBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.dwg_Formularios = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.tclDados_Condutor = New System.Windows.Forms.TabControl()
        Me.tclDados_Condutor_tpgMaterial = New System.Windows.Forms.TabPage()
        Me.txt_Sg_Material_Neutro = New System.Windows.Forms.TextBox()
        Me.lbl_Material_Neutro = New System.Windows.Forms.Label()
        Me.txt_Ds_Material_Neutro = New System.Windows.Forms.TextBox()
        Me.txt_Id_Material_Neutro = New System.Windows.Forms.TextBox()
        Me.txt_Sg_Material_Fase_3 = New System.Windows.Forms.TextBox()
        Me.lbl_Material_Fase_3 = New System.Windows.Forms.Label()
        Me.txt_Ds_Material_Fase_3 = New System.Windows.Forms.TextBox()
        Me.txt_Id_Material_Fase_3 = New System.Windows.Forms.TextBox()
        Me.txt_Sg_Material_Fase_2 = New System.Windows.Forms.TextBox()
        Me.lbl_Material_Fase_2 = New System.Windows.Forms.Label()
        Me.txt_Ds_Material_Fase_2 = New System.Windows.Forms.TextBox()
        Me.txt_Id_Material_Fase_2 = New System.Windows.Forms.TextBox()
        Me.txt_Sg_Material_Fase_1 = New System.Windows.Forms.TextBox()
        Me.lbl_Material_Fase_1 = New System.Windows.Forms.Label()
        Me.txt_Ds_Material_Fase_1 = New System.Windows.Forms.TextBox()
        Me.txt_Id_Material_Fase_1 = New System.Windows.Forms.TextBox()
        Me.tclDados_Condutor_tpgIsolacao = New System.Windows.Forms.TabPage()
        Me.txt_Sg_Isolacao_Neutro = New System.Windows.Forms.TextBox()
        Me.lbl_Isolacao_Neutro = New System.Windows.Forms.Label()
        Me.txt_Ds_Isolacao_Neutro = New System.Windows.Forms.TextBox()
        Me.txt_Id_Isolacao_Neutro = New System.Windows.Forms.TextBox()
        Me.txt_Sg_Isolacao_Fase_3 = New System.Windows.Forms.TextBox()
        Me.lbl_Isolacao_Fase_3 = New System.Windows.Forms.Label()
        Me.txt_Ds_Isolacao_Fase_3 = New System.Windows.Forms.TextBox()
        Me.txt_Id_Isolacao_Fase_3 = New System.Windows.Forms.TextBox()
        Me.txt_Sg_Isolacao_Fase_2 = New System.Windows.Forms.TextBox()
        Me.lbl_Isolacao_Fase_2 = New System.Windows.Forms.Label()
        Me.txt_Ds_Isolacao_Fase_2 = New System.Windows.Forms.TextBox()
        Me.txt_Id_Isolacao_Fase_2 = New System.Windows.Forms.TextBox()
        Me.txt_Sg_Isolacao_Fase_1 = New System.Windows.Forms.TextBox()
        Me.lbl_Isolacao_Fase_1 = New System.Windows.Forms.Label()
        Me.txt_Ds_Isolacao_Fase_1 = New System.Windows.Forms.TextBox()
        Me.txt_Id_Isolacao_Fase_1 = New System.Windows.Forms.TextBox()
        Me.tclDados_Condutor_tpgBitola = New System.Windows.Forms.TabPage()
        Me.txt_Sg_Bitola_Neutro = New System.Windows.Forms.TextBox()
        Me.lbl_Bitola_Neutro = New System.Windows.Forms.Label()
        Me.txt_Ds_Bitola_Neutro = New System.Windows.Forms.TextBox()
        Me.txt_Id_Bitola_Neutro = New System.Windows.Forms.TextBox()
        Me.txt_Sg_Bitola_Fase_3 = New System.Windows.Forms.TextBox()
        Me.lbl_Bitola_Fase_3 = New System.Windows.Forms.Label()
        Me.txt_Ds_Bitola_Fase_3 = New System.Windows.Forms.TextBox()
        Me.txt_Id_Bitola_Fase_3 = New System.Windows.Forms.TextBox()
        Me.txt_Sg_Bitola_Fase_2 = New System.Windows.Forms.TextBox()
        Me.lbl_Bitola_Fase_2 = New System.Windows.Forms.Label()
        Me.txt_Ds_Bitola_Fase_2 = New System.Windows.Forms.TextBox()
        Me.txt_Id_Bitola_Fase_2 = New System.Windows.Forms.TextBox()
        Me.txt_Sg_Bitola_Fase_1 = New System.Windows.Forms.TextBox()
        Me.lbl_Bitola_Fase_1 = New System.Windows.Forms.Label()
        Me.txt_Ds_Bitola_Fase_1 = New System.Windows.Forms.TextBox()
        Me.txt_Id_Bitola_Fase_1 = New System.Windows.Forms.TextBox()
        Me.tclDados_Condutor_tpgOutros = New System.Windows.Forms.TabPage()
        Me.txt_Vl_Fator_Conversao = New System.Windows.Forms.TextBox()
        Me.lbl_Vl_Fator_Conversao = New System.Windows.Forms.Label()
        Me.gbx_Dados_Corrente = New System.Windows.Forms.GroupBox()
        Me.txt_Vl_Corrente_Maxima = New System.Windows.Forms.TextBox()
        Me.lbl_Vl_Corrente_Maxima = New System.Windows.Forms.Label()
        Me.txt_Vl_Corrente_Nominal = New System.Windows.Forms.TextBox()
        Me.lbl_Vl_Corrente_Nominal = New System.Windows.Forms.Label()
        Me.gbx_Dados_R1_X1_Positiva = New System.Windows.Forms.GroupBox()
        Me.txt_Vl_X1 = New System.Windows.Forms.TextBox()
        Me.lbl_Vl_X1 = New System.Windows.Forms.Label()
        Me.txt_Vl_R1 = New System.Windows.Forms.TextBox()
        Me.lbl_Vl_R1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txt_Sg_Tipo_Classe = New System.Windows.Forms.TextBox()
        Me.lbl_Tipo_Classe = New System.Windows.Forms.Label()
        Me.txt_Ds_Tipo_Classe = New System.Windows.Forms.TextBox()
        Me.txt_Id_Tipo_Classe = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Un_Consumidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Un_Consumidor = New System.Windows.Forms.Label()
        Me.Txt_Ds_Un_Consumidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Tipo_Protecao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Protecao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Protecao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Protecao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Protecao = New System.Windows.Forms.Button()
        Me.Txt_Sg_Tipo_Protecao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Protecao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Protecao = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Tipo_Protecao = New System.Windows.Forms.Button()
        Me.Txt_Id_Tipo_Protecao = New System.Windows.Forms.TextBox()
        Me.ToolStrip3.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.dwg_Formularios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tclDados_Condutor.SuspendLayout()
        Me.tclDados_Condutor_tpgMaterial.SuspendLayout()
        Me.tclDados_Condutor_tpgIsolacao.SuspendLayout()
        Me.tclDados_Condutor_tpgBitola.SuspendLayout()
        Me.tclDados_Condutor_tpgOutros.SuspendLayout()
        Me.gbx_Dados_Corrente.SuspendLayout()
        Me.gbx_Dados_R1_X1_Positiva.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip3
        '
        Me.ToolStrip3.AutoSize = False
        Me.ToolStrip3.BackColor = System.Drawing.Color.Yellow
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton5, Me.ToolStripButton6})
        Me.ToolStrip3.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip3.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(1179, 37)
        Me.ToolStrip3.TabIndex = 80
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 34)
        Me.ToolStripButton5.Text = "ToolStripButton1"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 34)
        Me.ToolStripButton6.Text = "ToolStripButton2"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Teste1ToolStripMenuItem, Me.Teste2ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(106, 48)
        '
        'Teste1ToolStripMenuItem
        '
        Me.Teste1ToolStripMenuItem.Name = "Teste1ToolStripMenuItem"
        Me.Teste1ToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.Teste1ToolStripMenuItem.Text = "teste1"
        '
        'Teste2ToolStripMenuItem
        '
        Me.Teste2ToolStripMenuItem.Name = "Teste2ToolStripMenuItem"
        Me.Teste2ToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.Teste2ToolStripMenuItem.Text = "teste2"
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Reg_Ult_
        '
        Me.Btn_Reg_Ult_.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_.Location = New System.Drawing.Point(390, 281)
        Me.Btn_Reg_Ult_.Name = "Btn_Reg_Ult_"
        Me.Btn_Reg_Ult_.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_.TabIndex = 6
        Me.Btn_Reg_Ult_.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_, "Último Registro")
        Me.Btn_Reg_Ult_.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_
        '
        Me.Btn_Reg_Pri_.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_.Location = New System.Drawing.Point(321, 281)
        Me.Btn_Reg_Pri_.Name = "Btn_Reg_Pri_"
        Me.Btn_Reg_Pri_.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_.TabIndex = 3
        Me.Btn_Reg_Pri_.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_, "Primeiro Registro")
        Me.Btn_Reg_Pri_.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_
        '
        Me.Btn_Reg_Prox_.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_.Location = New System.Drawing.Point(367, 281)
        Me.Btn_Reg_Prox_.Name = "Btn_Reg_Prox_"
        Me.Btn_Reg_Prox_.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_.TabIndex = 5
        Me.Btn_Reg_Prox_.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_, "Próximo Registro")
        Me.Btn_Reg_Prox_.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_
        '
        Me.Btn_Reg_Ant_.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_.Location = New System.Drawing.Point(344, 281)
        Me.Btn_Reg_Ant_.Name = "Btn_Reg_Ant_"
        Me.Btn_Reg_Ant_.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_.TabIndex = 4
        Me.Btn_Reg_Ant_.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_, "Registro Anterior")
        Me.Btn_Reg_Ant_.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_
        '
        Me.Btn_Cadastro_.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_.Location = New System.Drawing.Point(413, 281)
        Me.Btn_Cadastro_.Name = "Btn_Cadastro_"
        Me.Btn_Cadastro_.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_.TabIndex = 7
        Me.Btn_Cadastro_.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_, "Cadastro")
        Me.Btn_Cadastro_.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_
        '
        Me.Btn_Localiza_.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_.Location = New System.Drawing.Point(298, 281)
        Me.Btn_Localiza_.Name = "Btn_Localiza_"
        Me.Btn_Localiza_.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_.TabIndex = 2
        Me.Btn_Localiza_.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_, "Localiza")
        Me.Btn_Localiza_.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ult_Material_Neutro
        '
        Me.btn_Reg_Ult_Material_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.btn_Reg_Ult_Material_Neutro.Location = New System.Drawing.Point(287, 93)
        Me.btn_Reg_Ult_Material_Neutro.Name = "btn_Reg_Ult_Material_Neutro"
        Me.btn_Reg_Ult_Material_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ult_Material_Neutro.TabIndex = 36
        Me.btn_Reg_Ult_Material_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ult_Material_Neutro, "Último Registro")
        Me.btn_Reg_Ult_Material_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Reg_Pri_Material_Neutro
        '
        Me.btn_Reg_Pri_Material_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.btn_Reg_Pri_Material_Neutro.Location = New System.Drawing.Point(218, 93)
        Me.btn_Reg_Pri_Material_Neutro.Name = "btn_Reg_Pri_Material_Neutro"
        Me.btn_Reg_Pri_Material_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Pri_Material_Neutro.TabIndex = 33
        Me.btn_Reg_Pri_Material_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Pri_Material_Neutro, "Primeiro Registro")
        Me.btn_Reg_Pri_Material_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Reg_Prox_Material_Neutro
        '
        Me.btn_Reg_Prox_Material_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.btn_Reg_Prox_Material_Neutro.Location = New System.Drawing.Point(264, 93)
        Me.btn_Reg_Prox_Material_Neutro.Name = "btn_Reg_Prox_Material_Neutro"
        Me.btn_Reg_Prox_Material_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Prox_Material_Neutro.TabIndex = 35
        Me.btn_Reg_Prox_Material_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Prox_Material_Neutro, "Próximo Registro")
        Me.btn_Reg_Prox_Material_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ant_Material_Neutro
        '
        Me.btn_Reg_Ant_Material_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.btn_Reg_Ant_Material_Neutro.Location = New System.Drawing.Point(241, 93)
        Me.btn_Reg_Ant_Material_Neutro.Name = "btn_Reg_Ant_Material_Neutro"
        Me.btn_Reg_Ant_Material_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ant_Material_Neutro.TabIndex = 34
        Me.btn_Reg_Ant_Material_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ant_Material_Neutro, "Registro Anterior")
        Me.btn_Reg_Ant_Material_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Cadastro_Material_Neutro
        '
        Me.btn_Cadastro_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cadastro_Material_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.btn_Cadastro_Material_Neutro.Location = New System.Drawing.Point(310, 93)
        Me.btn_Cadastro_Material_Neutro.Name = "btn_Cadastro_Material_Neutro"
        Me.btn_Cadastro_Material_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Cadastro_Material_Neutro.TabIndex = 37
        Me.btn_Cadastro_Material_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Cadastro_Material_Neutro, "Cadastro")
        Me.btn_Cadastro_Material_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Localiza_Material_Neutro
        '
        Me.btn_Localiza_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Localiza_Material_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.btn_Localiza_Material_Neutro.Location = New System.Drawing.Point(195, 93)
        Me.btn_Localiza_Material_Neutro.Name = "btn_Localiza_Material_Neutro"
        Me.btn_Localiza_Material_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Localiza_Material_Neutro.TabIndex = 32
        Me.btn_Localiza_Material_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Localiza_Material_Neutro, "Localiza")
        Me.btn_Localiza_Material_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ult_Material_Fase_3
        '
        Me.btn_Reg_Ult_Material_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.btn_Reg_Ult_Material_Fase_3.Location = New System.Drawing.Point(287, 64)
        Me.btn_Reg_Ult_Material_Fase_3.Name = "btn_Reg_Ult_Material_Fase_3"
        Me.btn_Reg_Ult_Material_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ult_Material_Fase_3.TabIndex = 26
        Me.btn_Reg_Ult_Material_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ult_Material_Fase_3, "Último Registro")
        Me.btn_Reg_Ult_Material_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Reg_Pri_Material_Fase_3
        '
        Me.btn_Reg_Pri_Material_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.btn_Reg_Pri_Material_Fase_3.Location = New System.Drawing.Point(218, 64)
        Me.btn_Reg_Pri_Material_Fase_3.Name = "btn_Reg_Pri_Material_Fase_3"
        Me.btn_Reg_Pri_Material_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Pri_Material_Fase_3.TabIndex = 23
        Me.btn_Reg_Pri_Material_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Pri_Material_Fase_3, "Primeiro Registro")
        Me.btn_Reg_Pri_Material_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Reg_Prox_Material_Fase_3
        '
        Me.btn_Reg_Prox_Material_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.btn_Reg_Prox_Material_Fase_3.Location = New System.Drawing.Point(264, 64)
        Me.btn_Reg_Prox_Material_Fase_3.Name = "btn_Reg_Prox_Material_Fase_3"
        Me.btn_Reg_Prox_Material_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Prox_Material_Fase_3.TabIndex = 25
        Me.btn_Reg_Prox_Material_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Prox_Material_Fase_3, "Próximo Registro")
        Me.btn_Reg_Prox_Material_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ant_Material_Fase_3
        '
        Me.btn_Reg_Ant_Material_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.btn_Reg_Ant_Material_Fase_3.Location = New System.Drawing.Point(241, 64)
        Me.btn_Reg_Ant_Material_Fase_3.Name = "btn_Reg_Ant_Material_Fase_3"
        Me.btn_Reg_Ant_Material_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ant_Material_Fase_3.TabIndex = 24
        Me.btn_Reg_Ant_Material_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ant_Material_Fase_3, "Registro Anterior")
        Me.btn_Reg_Ant_Material_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Cadastro_Material_Fase_3
        '
        Me.btn_Cadastro_Material_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cadastro_Material_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.btn_Cadastro_Material_Fase_3.Location = New System.Drawing.Point(310, 64)
        Me.btn_Cadastro_Material_Fase_3.Name = "btn_Cadastro_Material_Fase_3"
        Me.btn_Cadastro_Material_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Cadastro_Material_Fase_3.TabIndex = 27
        Me.btn_Cadastro_Material_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Cadastro_Material_Fase_3, "Cadastro")
        Me.btn_Cadastro_Material_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Localiza_Material_Fase_3
        '
        Me.btn_Localiza_Material_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Localiza_Material_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.btn_Localiza_Material_Fase_3.Location = New System.Drawing.Point(195, 64)
        Me.btn_Localiza_Material_Fase_3.Name = "btn_Localiza_Material_Fase_3"
        Me.btn_Localiza_Material_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Localiza_Material_Fase_3.TabIndex = 22
        Me.btn_Localiza_Material_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Localiza_Material_Fase_3, "Localiza")
        Me.btn_Localiza_Material_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ult_Material_Fase_2
        '
        Me.btn_Reg_Ult_Material_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.btn_Reg_Ult_Material_Fase_2.Location = New System.Drawing.Point(287, 35)
        Me.btn_Reg_Ult_Material_Fase_2.Name = "btn_Reg_Ult_Material_Fase_2"
        Me.btn_Reg_Ult_Material_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ult_Material_Fase_2.TabIndex = 16
        Me.btn_Reg_Ult_Material_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ult_Material_Fase_2, "Último Registro")
        Me.btn_Reg_Ult_Material_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Reg_Pri_Material_Fase_2
        '
        Me.btn_Reg_Pri_Material_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.btn_Reg_Pri_Material_Fase_2.Location = New System.Drawing.Point(218, 35)
        Me.btn_Reg_Pri_Material_Fase_2.Name = "btn_Reg_Pri_Material_Fase_2"
        Me.btn_Reg_Pri_Material_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Pri_Material_Fase_2.TabIndex = 13
        Me.btn_Reg_Pri_Material_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Pri_Material_Fase_2, "Primeiro Registro")
        Me.btn_Reg_Pri_Material_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Reg_Prox_Material_Fase_2
        '
        Me.btn_Reg_Prox_Material_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.btn_Reg_Prox_Material_Fase_2.Location = New System.Drawing.Point(264, 35)
        Me.btn_Reg_Prox_Material_Fase_2.Name = "btn_Reg_Prox_Material_Fase_2"
        Me.btn_Reg_Prox_Material_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Prox_Material_Fase_2.TabIndex = 15
        Me.btn_Reg_Prox_Material_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Prox_Material_Fase_2, "Próximo Registro")
        Me.btn_Reg_Prox_Material_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ant_Material_Fase_2
        '
        Me.btn_Reg_Ant_Material_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.btn_Reg_Ant_Material_Fase_2.Location = New System.Drawing.Point(241, 35)
        Me.btn_Reg_Ant_Material_Fase_2.Name = "btn_Reg_Ant_Material_Fase_2"
        Me.btn_Reg_Ant_Material_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ant_Material_Fase_2.TabIndex = 14
        Me.btn_Reg_Ant_Material_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ant_Material_Fase_2, "Registro Anterior")
        Me.btn_Reg_Ant_Material_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Cadastro_Material_Fase_2
        '
        Me.btn_Cadastro_Material_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cadastro_Material_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.btn_Cadastro_Material_Fase_2.Location = New System.Drawing.Point(310, 35)
        Me.btn_Cadastro_Material_Fase_2.Name = "btn_Cadastro_Material_Fase_2"
        Me.btn_Cadastro_Material_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Cadastro_Material_Fase_2.TabIndex = 17
        Me.btn_Cadastro_Material_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Cadastro_Material_Fase_2, "Cadastro")
        Me.btn_Cadastro_Material_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Localiza_Material_Fase_2
        '
        Me.btn_Localiza_Material_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Localiza_Material_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.btn_Localiza_Material_Fase_2.Location = New System.Drawing.Point(195, 35)
        Me.btn_Localiza_Material_Fase_2.Name = "btn_Localiza_Material_Fase_2"
        Me.btn_Localiza_Material_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Localiza_Material_Fase_2.TabIndex = 12
        Me.btn_Localiza_Material_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Localiza_Material_Fase_2, "Localiza")
        Me.btn_Localiza_Material_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ult_Material_Fase_1
        '
        Me.btn_Reg_Ult_Material_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.btn_Reg_Ult_Material_Fase_1.Location = New System.Drawing.Point(287, 6)
        Me.btn_Reg_Ult_Material_Fase_1.Name = "btn_Reg_Ult_Material_Fase_1"
        Me.btn_Reg_Ult_Material_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ult_Material_Fase_1.TabIndex = 6
        Me.btn_Reg_Ult_Material_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ult_Material_Fase_1, "Último Registro")
        Me.btn_Reg_Ult_Material_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Reg_Pri_Material_Fase_1
        '
        Me.btn_Reg_Pri_Material_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.btn_Reg_Pri_Material_Fase_1.Location = New System.Drawing.Point(218, 6)
        Me.btn_Reg_Pri_Material_Fase_1.Name = "btn_Reg_Pri_Material_Fase_1"
        Me.btn_Reg_Pri_Material_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Pri_Material_Fase_1.TabIndex = 3
        Me.btn_Reg_Pri_Material_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Pri_Material_Fase_1, "Primeiro Registro")
        Me.btn_Reg_Pri_Material_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Reg_Prox_Material_Fase_1
        '
        Me.btn_Reg_Prox_Material_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.btn_Reg_Prox_Material_Fase_1.Location = New System.Drawing.Point(264, 6)
        Me.btn_Reg_Prox_Material_Fase_1.Name = "btn_Reg_Prox_Material_Fase_1"
        Me.btn_Reg_Prox_Material_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Prox_Material_Fase_1.TabIndex = 5
        Me.btn_Reg_Prox_Material_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Prox_Material_Fase_1, "Próximo Registro")
        Me.btn_Reg_Prox_Material_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ant_Material_Fase_1
        '
        Me.btn_Reg_Ant_Material_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.btn_Reg_Ant_Material_Fase_1.Location = New System.Drawing.Point(241, 6)
        Me.btn_Reg_Ant_Material_Fase_1.Name = "btn_Reg_Ant_Material_Fase_1"
        Me.btn_Reg_Ant_Material_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ant_Material_Fase_1.TabIndex = 4
        Me.btn_Reg_Ant_Material_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ant_Material_Fase_1, "Registro Anterior")
        Me.btn_Reg_Ant_Material_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Cadastro_Material_Fase_1
        '
        Me.btn_Cadastro_Material_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cadastro_Material_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.btn_Cadastro_Material_Fase_1.Location = New System.Drawing.Point(310, 6)
        Me.btn_Cadastro_Material_Fase_1.Name = "btn_Cadastro_Material_Fase_1"
        Me.btn_Cadastro_Material_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Cadastro_Material_Fase_1.TabIndex = 7
        Me.btn_Cadastro_Material_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Cadastro_Material_Fase_1, "Cadastro")
        Me.btn_Cadastro_Material_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Localiza_Material_Fase_1
        '
        Me.btn_Localiza_Material_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Localiza_Material_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.btn_Localiza_Material_Fase_1.Location = New System.Drawing.Point(195, 6)
        Me.btn_Localiza_Material_Fase_1.Name = "btn_Localiza_Material_Fase_1"
        Me.btn_Localiza_Material_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Localiza_Material_Fase_1.TabIndex = 2
        Me.btn_Localiza_Material_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Localiza_Material_Fase_1, "Localiza")
        Me.btn_Localiza_Material_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ult_Isolacao_Neutro
        '
        Me.btn_Reg_Ult_Isolacao_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.btn_Reg_Ult_Isolacao_Neutro.Location = New System.Drawing.Point(287, 93)
        Me.btn_Reg_Ult_Isolacao_Neutro.Name = "btn_Reg_Ult_Isolacao_Neutro"
        Me.btn_Reg_Ult_Isolacao_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ult_Isolacao_Neutro.TabIndex = 36
        Me.btn_Reg_Ult_Isolacao_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ult_Isolacao_Neutro, "Último Registro")
        Me.btn_Reg_Ult_Isolacao_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Reg_Pri_Isolacao_Neutro
        '
        Me.btn_Reg_Pri_Isolacao_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.btn_Reg_Pri_Isolacao_Neutro.Location = New System.Drawing.Point(218, 93)
        Me.btn_Reg_Pri_Isolacao_Neutro.Name = "btn_Reg_Pri_Isolacao_Neutro"
        Me.btn_Reg_Pri_Isolacao_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Pri_Isolacao_Neutro.TabIndex = 33
        Me.btn_Reg_Pri_Isolacao_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Pri_Isolacao_Neutro, "Primeiro Registro")
        Me.btn_Reg_Pri_Isolacao_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Reg_Prox_Isolacao_Neutro
        '
        Me.btn_Reg_Prox_Isolacao_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.btn_Reg_Prox_Isolacao_Neutro.Location = New System.Drawing.Point(264, 93)
        Me.btn_Reg_Prox_Isolacao_Neutro.Name = "btn_Reg_Prox_Isolacao_Neutro"
        Me.btn_Reg_Prox_Isolacao_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Prox_Isolacao_Neutro.TabIndex = 35
        Me.btn_Reg_Prox_Isolacao_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Prox_Isolacao_Neutro, "Próximo Registro")
        Me.btn_Reg_Prox_Isolacao_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ant_Isolacao_Neutro
        '
        Me.btn_Reg_Ant_Isolacao_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.btn_Reg_Ant_Isolacao_Neutro.Location = New System.Drawing.Point(241, 93)
        Me.btn_Reg_Ant_Isolacao_Neutro.Name = "btn_Reg_Ant_Isolacao_Neutro"
        Me.btn_Reg_Ant_Isolacao_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ant_Isolacao_Neutro.TabIndex = 34
        Me.btn_Reg_Ant_Isolacao_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ant_Isolacao_Neutro, "Registro Anterior")
        Me.btn_Reg_Ant_Isolacao_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Cadastro_Isolacao_Neutro
        '
        Me.btn_Cadastro_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cadastro_Isolacao_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.btn_Cadastro_Isolacao_Neutro.Location = New System.Drawing.Point(310, 93)
        Me.btn_Cadastro_Isolacao_Neutro.Name = "btn_Cadastro_Isolacao_Neutro"
        Me.btn_Cadastro_Isolacao_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Cadastro_Isolacao_Neutro.TabIndex = 37
        Me.btn_Cadastro_Isolacao_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Cadastro_Isolacao_Neutro, "Cadastro")
        Me.btn_Cadastro_Isolacao_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Localiza_Isolacao_Neutro
        '
        Me.btn_Localiza_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Localiza_Isolacao_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.btn_Localiza_Isolacao_Neutro.Location = New System.Drawing.Point(195, 93)
        Me.btn_Localiza_Isolacao_Neutro.Name = "btn_Localiza_Isolacao_Neutro"
        Me.btn_Localiza_Isolacao_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Localiza_Isolacao_Neutro.TabIndex = 32
        Me.btn_Localiza_Isolacao_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Localiza_Isolacao_Neutro, "Localiza")
        Me.btn_Localiza_Isolacao_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ult_Isolacao_Fase_3
        '
        Me.btn_Reg_Ult_Isolacao_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.btn_Reg_Ult_Isolacao_Fase_3.Location = New System.Drawing.Point(287, 64)
        Me.btn_Reg_Ult_Isolacao_Fase_3.Name = "btn_Reg_Ult_Isolacao_Fase_3"
        Me.btn_Reg_Ult_Isolacao_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ult_Isolacao_Fase_3.TabIndex = 26
        Me.btn_Reg_Ult_Isolacao_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ult_Isolacao_Fase_3, "Último Registro")
        Me.btn_Reg_Ult_Isolacao_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Reg_Pri_Isolacao_Fase_3
        '
        Me.btn_Reg_Pri_Isolacao_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.btn_Reg_Pri_Isolacao_Fase_3.Location = New System.Drawing.Point(218, 64)
        Me.btn_Reg_Pri_Isolacao_Fase_3.Name = "btn_Reg_Pri_Isolacao_Fase_3"
        Me.btn_Reg_Pri_Isolacao_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Pri_Isolacao_Fase_3.TabIndex = 23
        Me.btn_Reg_Pri_Isolacao_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Pri_Isolacao_Fase_3, "Primeiro Registro")
        Me.btn_Reg_Pri_Isolacao_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Reg_Prox_Isolacao_Fase_3
        '
        Me.btn_Reg_Prox_Isolacao_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.btn_Reg_Prox_Isolacao_Fase_3.Location = New System.Drawing.Point(264, 64)
        Me.btn_Reg_Prox_Isolacao_Fase_3.Name = "btn_Reg_Prox_Isolacao_Fase_3"
        Me.btn_Reg_Prox_Isolacao_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Prox_Isolacao_Fase_3.TabIndex = 25
        Me.btn_Reg_Prox_Isolacao_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Prox_Isolacao_Fase_3, "Próximo Registro")
        Me.btn_Reg_Prox_Isolacao_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ant_Isolacao_Fase_3
        '
        Me.btn_Reg_Ant_Isolacao_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.btn_Reg_Ant_Isolacao_Fase_3.Location = New System.Drawing.Point(241, 64)
        Me.btn_Reg_Ant_Isolacao_Fase_3.Name = "btn_Reg_Ant_Isolacao_Fase_3"
        Me.btn_Reg_Ant_Isolacao_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ant_Isolacao_Fase_3.TabIndex = 24
        Me.btn_Reg_Ant_Isolacao_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ant_Isolacao_Fase_3, "Registro Anterior")
        Me.btn_Reg_Ant_Isolacao_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Cadastro_Isolacao_Fase_3
        '
        Me.btn_Cadastro_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cadastro_Isolacao_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.btn_Cadastro_Isolacao_Fase_3.Location = New System.Drawing.Point(310, 64)
        Me.btn_Cadastro_Isolacao_Fase_3.Name = "btn_Cadastro_Isolacao_Fase_3"
        Me.btn_Cadastro_Isolacao_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Cadastro_Isolacao_Fase_3.TabIndex = 27
        Me.btn_Cadastro_Isolacao_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Cadastro_Isolacao_Fase_3, "Cadastro")
        Me.btn_Cadastro_Isolacao_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Localiza_Isolacao_Fase_3
        '
        Me.btn_Localiza_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Localiza_Isolacao_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.btn_Localiza_Isolacao_Fase_3.Location = New System.Drawing.Point(195, 64)
        Me.btn_Localiza_Isolacao_Fase_3.Name = "btn_Localiza_Isolacao_Fase_3"
        Me.btn_Localiza_Isolacao_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Localiza_Isolacao_Fase_3.TabIndex = 22
        Me.btn_Localiza_Isolacao_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Localiza_Isolacao_Fase_3, "Localiza")
        Me.btn_Localiza_Isolacao_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ult_Isolacao_Fase_2
        '
        Me.btn_Reg_Ult_Isolacao_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.btn_Reg_Ult_Isolacao_Fase_2.Location = New System.Drawing.Point(287, 35)
        Me.btn_Reg_Ult_Isolacao_Fase_2.Name = "btn_Reg_Ult_Isolacao_Fase_2"
        Me.btn_Reg_Ult_Isolacao_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ult_Isolacao_Fase_2.TabIndex = 16
        Me.btn_Reg_Ult_Isolacao_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ult_Isolacao_Fase_2, "Último Registro")
        Me.btn_Reg_Ult_Isolacao_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Reg_Pri_Isolacao_Fase_2
        '
        Me.btn_Reg_Pri_Isolacao_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.btn_Reg_Pri_Isolacao_Fase_2.Location = New System.Drawing.Point(218, 35)
        Me.btn_Reg_Pri_Isolacao_Fase_2.Name = "btn_Reg_Pri_Isolacao_Fase_2"
        Me.btn_Reg_Pri_Isolacao_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Pri_Isolacao_Fase_2.TabIndex = 13
        Me.btn_Reg_Pri_Isolacao_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Pri_Isolacao_Fase_2, "Primeiro Registro")
        Me.btn_Reg_Pri_Isolacao_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Reg_Prox_Isolacao_Fase_2
        '
        Me.btn_Reg_Prox_Isolacao_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.btn_Reg_Prox_Isolacao_Fase_2.Location = New System.Drawing.Point(264, 35)
        Me.btn_Reg_Prox_Isolacao_Fase_2.Name = "btn_Reg_Prox_Isolacao_Fase_2"
        Me.btn_Reg_Prox_Isolacao_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Prox_Isolacao_Fase_2.TabIndex = 15
        Me.btn_Reg_Prox_Isolacao_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Prox_Isolacao_Fase_2, "Próximo Registro")
        Me.btn_Reg_Prox_Isolacao_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ant_Isolacao_Fase_2
        '
        Me.btn_Reg_Ant_Isolacao_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.btn_Reg_Ant_Isolacao_Fase_2.Location = New System.Drawing.Point(241, 35)
        Me.btn_Reg_Ant_Isolacao_Fase_2.Name = "btn_Reg_Ant_Isolacao_Fase_2"
        Me.btn_Reg_Ant_Isolacao_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ant_Isolacao_Fase_2.TabIndex = 14
        Me.btn_Reg_Ant_Isolacao_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ant_Isolacao_Fase_2, "Registro Anterior")
        Me.btn_Reg_Ant_Isolacao_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Cadastro_Isolacao_Fase_2
        '
        Me.btn_Cadastro_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cadastro_Isolacao_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.btn_Cadastro_Isolacao_Fase_2.Location = New System.Drawing.Point(310, 35)
        Me.btn_Cadastro_Isolacao_Fase_2.Name = "btn_Cadastro_Isolacao_Fase_2"
        Me.btn_Cadastro_Isolacao_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Cadastro_Isolacao_Fase_2.TabIndex = 17
        Me.btn_Cadastro_Isolacao_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Cadastro_Isolacao_Fase_2, "Cadastro")
        Me.btn_Cadastro_Isolacao_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Localiza_Isolacao_Fase_2
        '
        Me.btn_Localiza_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Localiza_Isolacao_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.btn_Localiza_Isolacao_Fase_2.Location = New System.Drawing.Point(195, 35)
        Me.btn_Localiza_Isolacao_Fase_2.Name = "btn_Localiza_Isolacao_Fase_2"
        Me.btn_Localiza_Isolacao_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Localiza_Isolacao_Fase_2.TabIndex = 12
        Me.btn_Localiza_Isolacao_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Localiza_Isolacao_Fase_2, "Localiza")
        Me.btn_Localiza_Isolacao_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ult_Isolacao_Fase_1
        '
        Me.btn_Reg_Ult_Isolacao_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.btn_Reg_Ult_Isolacao_Fase_1.Location = New System.Drawing.Point(287, 6)
        Me.btn_Reg_Ult_Isolacao_Fase_1.Name = "btn_Reg_Ult_Isolacao_Fase_1"
        Me.btn_Reg_Ult_Isolacao_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ult_Isolacao_Fase_1.TabIndex = 6
        Me.btn_Reg_Ult_Isolacao_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ult_Isolacao_Fase_1, "Último Registro")
        Me.btn_Reg_Ult_Isolacao_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Reg_Pri_Isolacao_Fase_1
        '
        Me.btn_Reg_Pri_Isolacao_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.btn_Reg_Pri_Isolacao_Fase_1.Location = New System.Drawing.Point(218, 6)
        Me.btn_Reg_Pri_Isolacao_Fase_1.Name = "btn_Reg_Pri_Isolacao_Fase_1"
        Me.btn_Reg_Pri_Isolacao_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Pri_Isolacao_Fase_1.TabIndex = 3
        Me.btn_Reg_Pri_Isolacao_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Pri_Isolacao_Fase_1, "Primeiro Registro")
        Me.btn_Reg_Pri_Isolacao_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Reg_Prox_Isolacao_Fase_1
        '
        Me.btn_Reg_Prox_Isolacao_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.btn_Reg_Prox_Isolacao_Fase_1.Location = New System.Drawing.Point(264, 6)
        Me.btn_Reg_Prox_Isolacao_Fase_1.Name = "btn_Reg_Prox_Isolacao_Fase_1"
        Me.btn_Reg_Prox_Isolacao_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Prox_Isolacao_Fase_1.TabIndex = 5
        Me.btn_Reg_Prox_Isolacao_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Prox_Isolacao_Fase_1, "Próximo Registro")
        Me.btn_Reg_Prox_Isolacao_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ant_Isolacao_Fase_1
        '
        Me.btn_Reg_Ant_Isolacao_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.btn_Reg_Ant_Isolacao_Fase_1.Location = New System.Drawing.Point(241, 6)
        Me.btn_Reg_Ant_Isolacao_Fase_1.Name = "btn_Reg_Ant_Isolacao_Fase_1"
        Me.btn_Reg_Ant_Isolacao_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ant_Isolacao_Fase_1.TabIndex = 4
        Me.btn_Reg_Ant_Isolacao_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ant_Isolacao_Fase_1, "Registro Anterior")
        Me.btn_Reg_Ant_Isolacao_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Cadastro_Isolacao_Fase_1
        '
        Me.btn_Cadastro_Isolacao_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cadastro_Isolacao_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.btn_Cadastro_Isolacao_Fase_1.Location = New System.Drawing.Point(310, 6)
        Me.btn_Cadastro_Isolacao_Fase_1.Name = "btn_Cadastro_Isolacao_Fase_1"
        Me.btn_Cadastro_Isolacao_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Cadastro_Isolacao_Fase_1.TabIndex = 7
        Me.btn_Cadastro_Isolacao_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Cadastro_Isolacao_Fase_1, "Cadastro")
        Me.btn_Cadastro_Isolacao_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Localiza_Isolacao_Fase_1
        '
        Me.btn_Localiza_Isolacao_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Localiza_Isolacao_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.btn_Localiza_Isolacao_Fase_1.Location = New System.Drawing.Point(195, 6)
        Me.btn_Localiza_Isolacao_Fase_1.Name = "btn_Localiza_Isolacao_Fase_1"
        Me.btn_Localiza_Isolacao_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Localiza_Isolacao_Fase_1.TabIndex = 2
        Me.btn_Localiza_Isolacao_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Localiza_Isolacao_Fase_1, "Localiza")
        Me.btn_Localiza_Isolacao_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ult_Bitola_Neutro
        '
        Me.btn_Reg_Ult_Bitola_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.btn_Reg_Ult_Bitola_Neutro.Location = New System.Drawing.Point(287, 93)
        Me.btn_Reg_Ult_Bitola_Neutro.Name = "btn_Reg_Ult_Bitola_Neutro"
        Me.btn_Reg_Ult_Bitola_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ult_Bitola_Neutro.TabIndex = 36
        Me.btn_Reg_Ult_Bitola_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ult_Bitola_Neutro, "Último Registro")
        Me.btn_Reg_Ult_Bitola_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Reg_Pri_Bitola_Neutro
        '
        Me.btn_Reg_Pri_Bitola_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.btn_Reg_Pri_Bitola_Neutro.Location = New System.Drawing.Point(218, 93)
        Me.btn_Reg_Pri_Bitola_Neutro.Name = "btn_Reg_Pri_Bitola_Neutro"
        Me.btn_Reg_Pri_Bitola_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Pri_Bitola_Neutro.TabIndex = 33
        Me.btn_Reg_Pri_Bitola_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Pri_Bitola_Neutro, "Primeiro Registro")
        Me.btn_Reg_Pri_Bitola_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Reg_Prox_Bitola_Neutro
        '
        Me.btn_Reg_Prox_Bitola_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.btn_Reg_Prox_Bitola_Neutro.Location = New System.Drawing.Point(264, 93)
        Me.btn_Reg_Prox_Bitola_Neutro.Name = "btn_Reg_Prox_Bitola_Neutro"
        Me.btn_Reg_Prox_Bitola_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Prox_Bitola_Neutro.TabIndex = 35
        Me.btn_Reg_Prox_Bitola_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Prox_Bitola_Neutro, "Próximo Registro")
        Me.btn_Reg_Prox_Bitola_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ant_Bitola_Neutro
        '
        Me.btn_Reg_Ant_Bitola_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.btn_Reg_Ant_Bitola_Neutro.Location = New System.Drawing.Point(241, 93)
        Me.btn_Reg_Ant_Bitola_Neutro.Name = "btn_Reg_Ant_Bitola_Neutro"
        Me.btn_Reg_Ant_Bitola_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ant_Bitola_Neutro.TabIndex = 34
        Me.btn_Reg_Ant_Bitola_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ant_Bitola_Neutro, "Registro Anterior")
        Me.btn_Reg_Ant_Bitola_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Cadastro_Bitola_Neutro
        '
        Me.btn_Cadastro_Bitola_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cadastro_Bitola_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.btn_Cadastro_Bitola_Neutro.Location = New System.Drawing.Point(310, 93)
        Me.btn_Cadastro_Bitola_Neutro.Name = "btn_Cadastro_Bitola_Neutro"
        Me.btn_Cadastro_Bitola_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Cadastro_Bitola_Neutro.TabIndex = 37
        Me.btn_Cadastro_Bitola_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Cadastro_Bitola_Neutro, "Cadastro")
        Me.btn_Cadastro_Bitola_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Localiza_Bitola_Neutro
        '
        Me.btn_Localiza_Bitola_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Localiza_Bitola_Neutro.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.btn_Localiza_Bitola_Neutro.Location = New System.Drawing.Point(195, 93)
        Me.btn_Localiza_Bitola_Neutro.Name = "btn_Localiza_Bitola_Neutro"
        Me.btn_Localiza_Bitola_Neutro.Size = New System.Drawing.Size(23, 23)
        Me.btn_Localiza_Bitola_Neutro.TabIndex = 32
        Me.btn_Localiza_Bitola_Neutro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Localiza_Bitola_Neutro, "Localiza")
        Me.btn_Localiza_Bitola_Neutro.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ult_Bitola_Fase_3
        '
        Me.btn_Reg_Ult_Bitola_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.btn_Reg_Ult_Bitola_Fase_3.Location = New System.Drawing.Point(287, 64)
        Me.btn_Reg_Ult_Bitola_Fase_3.Name = "btn_Reg_Ult_Bitola_Fase_3"
        Me.btn_Reg_Ult_Bitola_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ult_Bitola_Fase_3.TabIndex = 26
        Me.btn_Reg_Ult_Bitola_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ult_Bitola_Fase_3, "Último Registro")
        Me.btn_Reg_Ult_Bitola_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Reg_Pri_Bitola_Fase_3
        '
        Me.btn_Reg_Pri_Bitola_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.btn_Reg_Pri_Bitola_Fase_3.Location = New System.Drawing.Point(218, 64)
        Me.btn_Reg_Pri_Bitola_Fase_3.Name = "btn_Reg_Pri_Bitola_Fase_3"
        Me.btn_Reg_Pri_Bitola_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Pri_Bitola_Fase_3.TabIndex = 23
        Me.btn_Reg_Pri_Bitola_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Pri_Bitola_Fase_3, "Primeiro Registro")
        Me.btn_Reg_Pri_Bitola_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Reg_Prox_Bitola_Fase_3
        '
        Me.btn_Reg_Prox_Bitola_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.btn_Reg_Prox_Bitola_Fase_3.Location = New System.Drawing.Point(264, 64)
        Me.btn_Reg_Prox_Bitola_Fase_3.Name = "btn_Reg_Prox_Bitola_Fase_3"
        Me.btn_Reg_Prox_Bitola_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Prox_Bitola_Fase_3.TabIndex = 25
        Me.btn_Reg_Prox_Bitola_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Prox_Bitola_Fase_3, "Próximo Registro")
        Me.btn_Reg_Prox_Bitola_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ant_Bitola_Fase_3
        '
        Me.btn_Reg_Ant_Bitola_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.btn_Reg_Ant_Bitola_Fase_3.Location = New System.Drawing.Point(241, 64)
        Me.btn_Reg_Ant_Bitola_Fase_3.Name = "btn_Reg_Ant_Bitola_Fase_3"
        Me.btn_Reg_Ant_Bitola_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ant_Bitola_Fase_3.TabIndex = 24
        Me.btn_Reg_Ant_Bitola_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ant_Bitola_Fase_3, "Registro Anterior")
        Me.btn_Reg_Ant_Bitola_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Cadastro_Bitola_Fase_3
        '
        Me.btn_Cadastro_Bitola_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cadastro_Bitola_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.btn_Cadastro_Bitola_Fase_3.Location = New System.Drawing.Point(310, 64)
        Me.btn_Cadastro_Bitola_Fase_3.Name = "btn_Cadastro_Bitola_Fase_3"
        Me.btn_Cadastro_Bitola_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Cadastro_Bitola_Fase_3.TabIndex = 27
        Me.btn_Cadastro_Bitola_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Cadastro_Bitola_Fase_3, "Cadastro")
        Me.btn_Cadastro_Bitola_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Localiza_Bitola_Fase_3
        '
        Me.btn_Localiza_Bitola_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Localiza_Bitola_Fase_3.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.btn_Localiza_Bitola_Fase_3.Location = New System.Drawing.Point(195, 64)
        Me.btn_Localiza_Bitola_Fase_3.Name = "btn_Localiza_Bitola_Fase_3"
        Me.btn_Localiza_Bitola_Fase_3.Size = New System.Drawing.Size(23, 23)
        Me.btn_Localiza_Bitola_Fase_3.TabIndex = 22
        Me.btn_Localiza_Bitola_Fase_3.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Localiza_Bitola_Fase_3, "Localiza")
        Me.btn_Localiza_Bitola_Fase_3.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ult_Bitola_Fase_2
        '
        Me.btn_Reg_Ult_Bitola_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.btn_Reg_Ult_Bitola_Fase_2.Location = New System.Drawing.Point(287, 35)
        Me.btn_Reg_Ult_Bitola_Fase_2.Name = "btn_Reg_Ult_Bitola_Fase_2"
        Me.btn_Reg_Ult_Bitola_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ult_Bitola_Fase_2.TabIndex = 16
        Me.btn_Reg_Ult_Bitola_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ult_Bitola_Fase_2, "Último Registro")
        Me.btn_Reg_Ult_Bitola_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Reg_Pri_Bitola_Fase_2
        '
        Me.btn_Reg_Pri_Bitola_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.btn_Reg_Pri_Bitola_Fase_2.Location = New System.Drawing.Point(218, 35)
        Me.btn_Reg_Pri_Bitola_Fase_2.Name = "btn_Reg_Pri_Bitola_Fase_2"
        Me.btn_Reg_Pri_Bitola_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Pri_Bitola_Fase_2.TabIndex = 13
        Me.btn_Reg_Pri_Bitola_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Pri_Bitola_Fase_2, "Primeiro Registro")
        Me.btn_Reg_Pri_Bitola_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Reg_Prox_Bitola_Fase_2
        '
        Me.btn_Reg_Prox_Bitola_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.btn_Reg_Prox_Bitola_Fase_2.Location = New System.Drawing.Point(264, 35)
        Me.btn_Reg_Prox_Bitola_Fase_2.Name = "btn_Reg_Prox_Bitola_Fase_2"
        Me.btn_Reg_Prox_Bitola_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Prox_Bitola_Fase_2.TabIndex = 15
        Me.btn_Reg_Prox_Bitola_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Prox_Bitola_Fase_2, "Próximo Registro")
        Me.btn_Reg_Prox_Bitola_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ant_Bitola_Fase_2
        '
        Me.btn_Reg_Ant_Bitola_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.btn_Reg_Ant_Bitola_Fase_2.Location = New System.Drawing.Point(241, 35)
        Me.btn_Reg_Ant_Bitola_Fase_2.Name = "btn_Reg_Ant_Bitola_Fase_2"
        Me.btn_Reg_Ant_Bitola_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ant_Bitola_Fase_2.TabIndex = 14
        Me.btn_Reg_Ant_Bitola_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ant_Bitola_Fase_2, "Registro Anterior")
        Me.btn_Reg_Ant_Bitola_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Cadastro_Bitola_Fase_2
        '
        Me.btn_Cadastro_Bitola_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cadastro_Bitola_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.btn_Cadastro_Bitola_Fase_2.Location = New System.Drawing.Point(310, 35)
        Me.btn_Cadastro_Bitola_Fase_2.Name = "btn_Cadastro_Bitola_Fase_2"
        Me.btn_Cadastro_Bitola_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Cadastro_Bitola_Fase_2.TabIndex = 17
        Me.btn_Cadastro_Bitola_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Cadastro_Bitola_Fase_2, "Cadastro")
        Me.btn_Cadastro_Bitola_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Localiza_Bitola_Fase_2
        '
        Me.btn_Localiza_Bitola_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Localiza_Bitola_Fase_2.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.btn_Localiza_Bitola_Fase_2.Location = New System.Drawing.Point(195, 35)
        Me.btn_Localiza_Bitola_Fase_2.Name = "btn_Localiza_Bitola_Fase_2"
        Me.btn_Localiza_Bitola_Fase_2.Size = New System.Drawing.Size(23, 23)
        Me.btn_Localiza_Bitola_Fase_2.TabIndex = 12
        Me.btn_Localiza_Bitola_Fase_2.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Localiza_Bitola_Fase_2, "Localiza")
        Me.btn_Localiza_Bitola_Fase_2.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ult_Bitola_Fase_1
        '
        Me.btn_Reg_Ult_Bitola_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.btn_Reg_Ult_Bitola_Fase_1.Location = New System.Drawing.Point(287, 6)
        Me.btn_Reg_Ult_Bitola_Fase_1.Name = "btn_Reg_Ult_Bitola_Fase_1"
        Me.btn_Reg_Ult_Bitola_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ult_Bitola_Fase_1.TabIndex = 6
        Me.btn_Reg_Ult_Bitola_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ult_Bitola_Fase_1, "Último Registro")
        Me.btn_Reg_Ult_Bitola_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Reg_Pri_Bitola_Fase_1
        '
        Me.btn_Reg_Pri_Bitola_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.btn_Reg_Pri_Bitola_Fase_1.Location = New System.Drawing.Point(218, 6)
        Me.btn_Reg_Pri_Bitola_Fase_1.Name = "btn_Reg_Pri_Bitola_Fase_1"
        Me.btn_Reg_Pri_Bitola_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Pri_Bitola_Fase_1.TabIndex = 3
        Me.btn_Reg_Pri_Bitola_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Pri_Bitola_Fase_1, "Primeiro Registro")
        Me.btn_Reg_Pri_Bitola_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Reg_Prox_Bitola_Fase_1
        '
        Me.btn_Reg_Prox_Bitola_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.btn_Reg_Prox_Bitola_Fase_1.Location = New System.Drawing.Point(264, 6)
        Me.btn_Reg_Prox_Bitola_Fase_1.Name = "btn_Reg_Prox_Bitola_Fase_1"
        Me.btn_Reg_Prox_Bitola_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Prox_Bitola_Fase_1.TabIndex = 5
        Me.btn_Reg_Prox_Bitola_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Prox_Bitola_Fase_1, "Próximo Registro")
        Me.btn_Reg_Prox_Bitola_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ant_Bitola_Fase_1
        '
        Me.btn_Reg_Ant_Bitola_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.btn_Reg_Ant_Bitola_Fase_1.Location = New System.Drawing.Point(241, 6)
        Me.btn_Reg_Ant_Bitola_Fase_1.Name = "btn_Reg_Ant_Bitola_Fase_1"
        Me.btn_Reg_Ant_Bitola_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ant_Bitola_Fase_1.TabIndex = 4
        Me.btn_Reg_Ant_Bitola_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ant_Bitola_Fase_1, "Registro Anterior")
        Me.btn_Reg_Ant_Bitola_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Cadastro_Bitola_Fase_1
        '
        Me.btn_Cadastro_Bitola_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cadastro_Bitola_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.btn_Cadastro_Bitola_Fase_1.Location = New System.Drawing.Point(310, 6)
        Me.btn_Cadastro_Bitola_Fase_1.Name = "btn_Cadastro_Bitola_Fase_1"
        Me.btn_Cadastro_Bitola_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Cadastro_Bitola_Fase_1.TabIndex = 7
        Me.btn_Cadastro_Bitola_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Cadastro_Bitola_Fase_1, "Cadastro")
        Me.btn_Cadastro_Bitola_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Localiza_Bitola_Fase_1
        '
        Me.btn_Localiza_Bitola_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Localiza_Bitola_Fase_1.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.btn_Localiza_Bitola_Fase_1.Location = New System.Drawing.Point(195, 6)
        Me.btn_Localiza_Bitola_Fase_1.Name = "btn_Localiza_Bitola_Fase_1"
        Me.btn_Localiza_Bitola_Fase_1.Size = New System.Drawing.Size(23, 23)
        Me.btn_Localiza_Bitola_Fase_1.TabIndex = 2
        Me.btn_Localiza_Bitola_Fase_1.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Localiza_Bitola_Fase_1, "Localiza")
        Me.btn_Localiza_Bitola_Fase_1.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ult_Tipo_Classe
        '
        Me.btn_Reg_Ult_Tipo_Classe.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.btn_Reg_Ult_Tipo_Classe.Location = New System.Drawing.Point(408, 12)
        Me.btn_Reg_Ult_Tipo_Classe.Name = "btn_Reg_Ult_Tipo_Classe"
        Me.btn_Reg_Ult_Tipo_Classe.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ult_Tipo_Classe.TabIndex = 6
        Me.btn_Reg_Ult_Tipo_Classe.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ult_Tipo_Classe, "Último Registro")
        Me.btn_Reg_Ult_Tipo_Classe.UseVisualStyleBackColor = True
        '
        'btn_Reg_Pri_Tipo_Classe
        '
        Me.btn_Reg_Pri_Tipo_Classe.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.btn_Reg_Pri_Tipo_Classe.Location = New System.Drawing.Point(339, 12)
        Me.btn_Reg_Pri_Tipo_Classe.Name = "btn_Reg_Pri_Tipo_Classe"
        Me.btn_Reg_Pri_Tipo_Classe.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Pri_Tipo_Classe.TabIndex = 3
        Me.btn_Reg_Pri_Tipo_Classe.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Pri_Tipo_Classe, "Primeiro Registro")
        Me.btn_Reg_Pri_Tipo_Classe.UseVisualStyleBackColor = True
        '
        'btn_Reg_Prox_Tipo_Classe
        '
        Me.btn_Reg_Prox_Tipo_Classe.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.btn_Reg_Prox_Tipo_Classe.Location = New System.Drawing.Point(385, 12)
        Me.btn_Reg_Prox_Tipo_Classe.Name = "btn_Reg_Prox_Tipo_Classe"
        Me.btn_Reg_Prox_Tipo_Classe.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Prox_Tipo_Classe.TabIndex = 5
        Me.btn_Reg_Prox_Tipo_Classe.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Prox_Tipo_Classe, "Próximo Registro")
        Me.btn_Reg_Prox_Tipo_Classe.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ant_Tipo_Classe
        '
        Me.btn_Reg_Ant_Tipo_Classe.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.btn_Reg_Ant_Tipo_Classe.Location = New System.Drawing.Point(362, 12)
        Me.btn_Reg_Ant_Tipo_Classe.Name = "btn_Reg_Ant_Tipo_Classe"
        Me.btn_Reg_Ant_Tipo_Classe.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ant_Tipo_Classe.TabIndex = 4
        Me.btn_Reg_Ant_Tipo_Classe.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Reg_Ant_Tipo_Classe, "Registro Anterior")
        Me.btn_Reg_Ant_Tipo_Classe.UseVisualStyleBackColor = True
        '
        'btn_Cadastro_Tipo_Classe
        '
        Me.btn_Cadastro_Tipo_Classe.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cadastro_Tipo_Classe.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.btn_Cadastro_Tipo_Classe.Location = New System.Drawing.Point(431, 12)
        Me.btn_Cadastro_Tipo_Classe.Name = "btn_Cadastro_Tipo_Classe"
        Me.btn_Cadastro_Tipo_Classe.Size = New System.Drawing.Size(23, 23)
        Me.btn_Cadastro_Tipo_Classe.TabIndex = 7
        Me.btn_Cadastro_Tipo_Classe.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Cadastro_Tipo_Classe, "Cadastro")
        Me.btn_Cadastro_Tipo_Classe.UseVisualStyleBackColor = True
        '
        'btn_Localiza_Tipo_Classe
        '
        Me.btn_Localiza_Tipo_Classe.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Localiza_Tipo_Classe.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.btn_Localiza_Tipo_Classe.Location = New System.Drawing.Point(316, 12)
        Me.btn_Localiza_Tipo_Classe.Name = "btn_Localiza_Tipo_Classe"
        Me.btn_Localiza_Tipo_Classe.Size = New System.Drawing.Size(23, 23)
        Me.btn_Localiza_Tipo_Classe.TabIndex = 2
        Me.btn_Localiza_Tipo_Classe.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Localiza_Tipo_Classe, "Localiza")
        Me.btn_Localiza_Tipo_Classe.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Un_Consumidor
        '
        Me.Btn_Reg_Ult_Un_Consumidor.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Un_Consumidor.Location = New System.Drawing.Point(434, 551)
        Me.Btn_Reg_Ult_Un_Consumidor.Name = "Btn_Reg_Ult_Un_Consumidor"
        Me.Btn_Reg_Ult_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Un_Consumidor.TabIndex = 93
        Me.Btn_Reg_Ult_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Un_Consumidor, "Último Registro")
        Me.Btn_Reg_Ult_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Un_Consumidor
        '
        Me.Btn_Reg_Pri_Un_Consumidor.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Un_Consumidor.Location = New System.Drawing.Point(365, 551)
        Me.Btn_Reg_Pri_Un_Consumidor.Name = "Btn_Reg_Pri_Un_Consumidor"
        Me.Btn_Reg_Pri_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Un_Consumidor.TabIndex = 90
        Me.Btn_Reg_Pri_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Un_Consumidor, "Primeiro Registro")
        Me.Btn_Reg_Pri_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Un_Consumidor
        '
        Me.Btn_Reg_Prox_Un_Consumidor.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Un_Consumidor.Location = New System.Drawing.Point(411, 551)
        Me.Btn_Reg_Prox_Un_Consumidor.Name = "Btn_Reg_Prox_Un_Consumidor"
        Me.Btn_Reg_Prox_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Un_Consumidor.TabIndex = 92
        Me.Btn_Reg_Prox_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Un_Consumidor, "Próximo Registro")
        Me.Btn_Reg_Prox_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Un_Consumidor
        '
        Me.Btn_Reg_Ant_Un_Consumidor.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Un_Consumidor.Location = New System.Drawing.Point(388, 551)
        Me.Btn_Reg_Ant_Un_Consumidor.Name = "Btn_Reg_Ant_Un_Consumidor"
        Me.Btn_Reg_Ant_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Un_Consumidor.TabIndex = 91
        Me.Btn_Reg_Ant_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Un_Consumidor, "Registro Anterior")
        Me.Btn_Reg_Ant_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Un_Consumidor
        '
        Me.Btn_Cadastro_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Un_Consumidor.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Un_Consumidor.Location = New System.Drawing.Point(457, 551)
        Me.Btn_Cadastro_Un_Consumidor.Name = "Btn_Cadastro_Un_Consumidor"
        Me.Btn_Cadastro_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Un_Consumidor.TabIndex = 94
        Me.Btn_Cadastro_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Un_Consumidor, "Cadastro")
        Me.Btn_Cadastro_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Un_Consumidor
        '
        Me.Btn_Localiza_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Un_Consumidor.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Un_Consumidor.Location = New System.Drawing.Point(342, 551)
        Me.Btn_Localiza_Un_Consumidor.Name = "Btn_Localiza_Un_Consumidor"
        Me.Btn_Localiza_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Un_Consumidor.TabIndex = 89
        Me.Btn_Localiza_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Un_Consumidor, "Localiza")
        Me.Btn_Localiza_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Material_Almox
        '
        Me.Btn_Reg_Ult_Material_Almox.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Material_Almox.Location = New System.Drawing.Point(372, 470)
        Me.Btn_Reg_Ult_Material_Almox.Name = "Btn_Reg_Ult_Material_Almox"
        Me.Btn_Reg_Ult_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Material_Almox.TabIndex = 102
        Me.Btn_Reg_Ult_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Material_Almox, "Último Registro do Material no Almox")
        Me.Btn_Reg_Ult_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Material_Almox
        '
        Me.Btn_Reg_Pri_Material_Almox.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Material_Almox.Location = New System.Drawing.Point(303, 470)
        Me.Btn_Reg_Pri_Material_Almox.Name = "Btn_Reg_Pri_Material_Almox"
        Me.Btn_Reg_Pri_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Material_Almox.TabIndex = 99
        Me.Btn_Reg_Pri_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Material_Almox, "Primeiro Registro do Material no Almox")
        Me.Btn_Reg_Pri_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Material_Almox
        '
        Me.Btn_Reg_Prox_Material_Almox.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Material_Almox.Location = New System.Drawing.Point(349, 470)
        Me.Btn_Reg_Prox_Material_Almox.Name = "Btn_Reg_Prox_Material_Almox"
        Me.Btn_Reg_Prox_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Material_Almox.TabIndex = 101
        Me.Btn_Reg_Prox_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Material_Almox, "Próximo Registro do Material no Almox")
        Me.Btn_Reg_Prox_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Material_Almox
        '
        Me.Btn_Reg_Ant_Material_Almox.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Material_Almox.Location = New System.Drawing.Point(326, 470)
        Me.Btn_Reg_Ant_Material_Almox.Name = "Btn_Reg_Ant_Material_Almox"
        Me.Btn_Reg_Ant_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Material_Almox.TabIndex = 100
        Me.Btn_Reg_Ant_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Material_Almox, "Registro Anterior do Material no Almox")
        Me.Btn_Reg_Ant_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Material_Almox
        '
        Me.Btn_Localiza_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Material_Almox.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Material_Almox.Location = New System.Drawing.Point(280, 470)
        Me.Btn_Localiza_Material_Almox.Name = "Btn_Localiza_Material_Almox"
        Me.Btn_Localiza_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Material_Almox.TabIndex = 98
        Me.Btn_Localiza_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Material_Almox, "Localiza o Material no Almox")
        Me.Btn_Localiza_Material_Almox.UseVisualStyleBackColor = True
        '
        'Txt_Sg_
        '
        Me.Txt_Sg_.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_.Enabled = False
        Me.Txt_Sg_.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_.Location = New System.Drawing.Point(440, 281)
        Me.Txt_Sg_.MaxLength = 20
        Me.Txt_Sg_.Name = "Txt_Sg_"
        Me.Txt_Sg_.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_.TabIndex = 8
        Me.Txt_Sg_.TabStop = False
        Me.Txt_Sg_.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_
        '
        Me.Lbl_.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_.AutoSize = True
        Me.Lbl_.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_.Location = New System.Drawing.Point(67, 285)
        Me.Lbl_.Name = "Lbl_"
        Me.Lbl_.Size = New System.Drawing.Size(70, 15)
        Me.Lbl_.TabIndex = 0
        Me.Lbl_.Text = "Subestação:"
        Me.Lbl_.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_
        '
        Me.Txt_Ds_.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_.Enabled = False
        Me.Txt_Ds_.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_.Location = New System.Drawing.Point(547, 281)
        Me.Txt_Ds_.MaxLength = 255
        Me.Txt_Ds_.Name = "Txt_Ds_"
        Me.Txt_Ds_.Size = New System.Drawing.Size(437, 23)
        Me.Txt_Ds_.TabIndex = 9
        Me.Txt_Ds_.TabStop = False
        '
        'Txt_Id_
        '
        Me.Txt_Id_.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_.Location = New System.Drawing.Point(164, 281)
        Me.Txt_Id_.MaxLength = 20
        Me.Txt_Id_.Name = "Txt_Id_"
        Me.Txt_Id_.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_.TabIndex = 1
        Me.Txt_Id_.Text = "0"
        Me.Txt_Id_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.Alignment = System.Windows.Forms.ListViewAlignment.SnapToGrid
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.HideSelection = False
        Me.ListView1.LabelWrap = False
        Me.ListView1.Location = New System.Drawing.Point(496, 48)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(202, 134)
        Me.ListView1.TabIndex = 83
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Itens"
        Me.ColumnHeader1.Width = 179
        '
        'ListBox1
        '
        Me.ListBox1.ColumnWidth = 10
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"TEste TEste TEste TEste TEste TEste TEste TEste TEste TEste ", "babababababababababababababababababa"})
        Me.ListBox1.Location = New System.Drawing.Point(164, 48)
        Me.ListBox1.MultiColumn = True
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(114, 108)
        Me.ListBox1.TabIndex = 81
        '
        'dwg_Formularios
        '
        Me.dwg_Formularios.AllowUserToAddRows = False
        Me.dwg_Formularios.AllowUserToDeleteRows = False
        Me.dwg_Formularios.AllowUserToResizeColumns = False
        Me.dwg_Formularios.AllowUserToResizeRows = False
        Me.dwg_Formularios.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwg_Formularios.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dwg_Formularios.ColumnHeadersHeight = 4
        Me.dwg_Formularios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dwg_Formularios.EnableHeadersVisualStyles = False
        Me.dwg_Formularios.Location = New System.Drawing.Point(775, 48)
        Me.dwg_Formularios.MultiSelect = False
        Me.dwg_Formularios.Name = "dwg_Formularios"
        Me.dwg_Formularios.ReadOnly = True
        Me.dwg_Formularios.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        Me.dwg_Formularios.RowHeadersVisible = False
        Me.dwg_Formularios.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwg_Formularios.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dwg_Formularios.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dwg_Formularios.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dwg_Formularios.ShowCellErrors = False
        Me.dwg_Formularios.ShowCellToolTips = False
        Me.dwg_Formularios.ShowEditingIcon = False
        Me.dwg_Formularios.ShowRowErrors = False
        Me.dwg_Formularios.Size = New System.Drawing.Size(218, 123)
        Me.dwg_Formularios.TabIndex = 84
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(312, 86)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(157, 27)
        Me.Button1.TabIndex = 82
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'tclDados_Condutor
        '
        Me.tclDados_Condutor.Controls.Add(Me.tclDados_Condutor_tpgMaterial)
        Me.tclDados_Condutor.Controls.Add(Me.tclDados_Condutor_tpgIsolacao)
        Me.tclDados_Condutor.Controls.Add(Me.tclDados_Condutor_tpgBitola)
        Me.tclDados_Condutor.Controls.Add(Me.tclDados_Condutor_tpgOutros)
        Me.tclDados_Condutor.Location = New System.Drawing.Point(70, 310)
        Me.tclDados_Condutor.Name = "tclDados_Condutor"
        Me.tclDados_Condutor.SelectedIndex = 0
        Me.tclDados_Condutor.Size = New System.Drawing.Size(938, 158)
        Me.tclDados_Condutor.TabIndex = 85
        '
        'tclDados_Condutor_tpgMaterial
        '
        Me.tclDados_Condutor_tpgMaterial.BackColor = System.Drawing.SystemColors.Control
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Reg_Ult_Material_Neutro)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Reg_Pri_Material_Neutro)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Reg_Prox_Material_Neutro)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Reg_Ant_Material_Neutro)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Cadastro_Material_Neutro)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.txt_Sg_Material_Neutro)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.lbl_Material_Neutro)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.txt_Ds_Material_Neutro)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Localiza_Material_Neutro)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.txt_Id_Material_Neutro)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Reg_Ult_Material_Fase_3)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Reg_Pri_Material_Fase_3)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Reg_Prox_Material_Fase_3)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Reg_Ant_Material_Fase_3)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Cadastro_Material_Fase_3)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.txt_Sg_Material_Fase_3)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.lbl_Material_Fase_3)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.txt_Ds_Material_Fase_3)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Localiza_Material_Fase_3)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.txt_Id_Material_Fase_3)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Reg_Ult_Material_Fase_2)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Reg_Pri_Material_Fase_2)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Reg_Prox_Material_Fase_2)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Reg_Ant_Material_Fase_2)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Cadastro_Material_Fase_2)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.txt_Sg_Material_Fase_2)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.lbl_Material_Fase_2)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.txt_Ds_Material_Fase_2)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Localiza_Material_Fase_2)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.txt_Id_Material_Fase_2)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Reg_Ult_Material_Fase_1)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Reg_Pri_Material_Fase_1)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Reg_Prox_Material_Fase_1)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Reg_Ant_Material_Fase_1)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Cadastro_Material_Fase_1)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.txt_Sg_Material_Fase_1)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.lbl_Material_Fase_1)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.txt_Ds_Material_Fase_1)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.btn_Localiza_Material_Fase_1)
        Me.tclDados_Condutor_tpgMaterial.Controls.Add(Me.txt_Id_Material_Fase_1)
        Me.tclDados_Condutor_tpgMaterial.Location = New System.Drawing.Point(4, 22)
        Me.tclDados_Condutor_tpgMaterial.Name = "tclDados_Condutor_tpgMaterial"
        Me.tclDados_Condutor_tpgMaterial.Padding = New System.Windows.Forms.Padding(3)
        Me.tclDados_Condutor_tpgMaterial.Size = New System.Drawing.Size(930, 132)
        Me.tclDados_Condutor_tpgMaterial.TabIndex = 0
        Me.tclDados_Condutor_tpgMaterial.Text = "Material"
        '
        'txt_Sg_Material_Neutro
        '
        Me.txt_Sg_Material_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sg_Material_Neutro.Enabled = False
        Me.txt_Sg_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Sg_Material_Neutro.Location = New System.Drawing.Point(337, 93)
        Me.txt_Sg_Material_Neutro.MaxLength = 3
        Me.txt_Sg_Material_Neutro.Name = "txt_Sg_Material_Neutro"
        Me.txt_Sg_Material_Neutro.Size = New System.Drawing.Size(44, 23)
        Me.txt_Sg_Material_Neutro.TabIndex = 38
        Me.txt_Sg_Material_Neutro.TabStop = False
        Me.txt_Sg_Material_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Material_Neutro
        '
        Me.lbl_Material_Neutro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Material_Neutro.AutoSize = True
        Me.lbl_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Material_Neutro.Location = New System.Drawing.Point(8, 96)
        Me.lbl_Material_Neutro.Name = "lbl_Material_Neutro"
        Me.lbl_Material_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.lbl_Material_Neutro.TabIndex = 30
        Me.lbl_Material_Neutro.Text = "Neutro:"
        Me.lbl_Material_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Ds_Material_Neutro
        '
        Me.txt_Ds_Material_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Ds_Material_Neutro.Enabled = False
        Me.txt_Ds_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ds_Material_Neutro.Location = New System.Drawing.Point(387, 93)
        Me.txt_Ds_Material_Neutro.MaxLength = 255
        Me.txt_Ds_Material_Neutro.Name = "txt_Ds_Material_Neutro"
        Me.txt_Ds_Material_Neutro.Size = New System.Drawing.Size(538, 23)
        Me.txt_Ds_Material_Neutro.TabIndex = 39
        Me.txt_Ds_Material_Neutro.TabStop = False
        '
        'txt_Id_Material_Neutro
        '
        Me.txt_Id_Material_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Id_Material_Neutro.Location = New System.Drawing.Point(61, 93)
        Me.txt_Id_Material_Neutro.MaxLength = 20
        Me.txt_Id_Material_Neutro.Name = "txt_Id_Material_Neutro"
        Me.txt_Id_Material_Neutro.Size = New System.Drawing.Size(130, 23)
        Me.txt_Id_Material_Neutro.TabIndex = 31
        Me.txt_Id_Material_Neutro.Text = "0"
        Me.txt_Id_Material_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sg_Material_Fase_3
        '
        Me.txt_Sg_Material_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sg_Material_Fase_3.Enabled = False
        Me.txt_Sg_Material_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Sg_Material_Fase_3.Location = New System.Drawing.Point(337, 64)
        Me.txt_Sg_Material_Fase_3.MaxLength = 3
        Me.txt_Sg_Material_Fase_3.Name = "txt_Sg_Material_Fase_3"
        Me.txt_Sg_Material_Fase_3.Size = New System.Drawing.Size(44, 23)
        Me.txt_Sg_Material_Fase_3.TabIndex = 28
        Me.txt_Sg_Material_Fase_3.TabStop = False
        Me.txt_Sg_Material_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Material_Fase_3
        '
        Me.lbl_Material_Fase_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Material_Fase_3.AutoSize = True
        Me.lbl_Material_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Material_Fase_3.Location = New System.Drawing.Point(8, 67)
        Me.lbl_Material_Fase_3.Name = "lbl_Material_Fase_3"
        Me.lbl_Material_Fase_3.Size = New System.Drawing.Size(42, 15)
        Me.lbl_Material_Fase_3.TabIndex = 20
        Me.lbl_Material_Fase_3.Text = "Fase 3:"
        Me.lbl_Material_Fase_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Ds_Material_Fase_3
        '
        Me.txt_Ds_Material_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Ds_Material_Fase_3.Enabled = False
        Me.txt_Ds_Material_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ds_Material_Fase_3.Location = New System.Drawing.Point(387, 64)
        Me.txt_Ds_Material_Fase_3.MaxLength = 255
        Me.txt_Ds_Material_Fase_3.Name = "txt_Ds_Material_Fase_3"
        Me.txt_Ds_Material_Fase_3.Size = New System.Drawing.Size(538, 23)
        Me.txt_Ds_Material_Fase_3.TabIndex = 29
        Me.txt_Ds_Material_Fase_3.TabStop = False
        '
        'txt_Id_Material_Fase_3
        '
        Me.txt_Id_Material_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Id_Material_Fase_3.Location = New System.Drawing.Point(61, 64)
        Me.txt_Id_Material_Fase_3.MaxLength = 20
        Me.txt_Id_Material_Fase_3.Name = "txt_Id_Material_Fase_3"
        Me.txt_Id_Material_Fase_3.Size = New System.Drawing.Size(130, 23)
        Me.txt_Id_Material_Fase_3.TabIndex = 21
        Me.txt_Id_Material_Fase_3.Text = "0"
        Me.txt_Id_Material_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sg_Material_Fase_2
        '
        Me.txt_Sg_Material_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sg_Material_Fase_2.Enabled = False
        Me.txt_Sg_Material_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Sg_Material_Fase_2.Location = New System.Drawing.Point(337, 35)
        Me.txt_Sg_Material_Fase_2.MaxLength = 3
        Me.txt_Sg_Material_Fase_2.Name = "txt_Sg_Material_Fase_2"
        Me.txt_Sg_Material_Fase_2.Size = New System.Drawing.Size(44, 23)
        Me.txt_Sg_Material_Fase_2.TabIndex = 18
        Me.txt_Sg_Material_Fase_2.TabStop = False
        Me.txt_Sg_Material_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Material_Fase_2
        '
        Me.lbl_Material_Fase_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Material_Fase_2.AutoSize = True
        Me.lbl_Material_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Material_Fase_2.Location = New System.Drawing.Point(8, 38)
        Me.lbl_Material_Fase_2.Name = "lbl_Material_Fase_2"
        Me.lbl_Material_Fase_2.Size = New System.Drawing.Size(42, 15)
        Me.lbl_Material_Fase_2.TabIndex = 10
        Me.lbl_Material_Fase_2.Text = "Fase 2:"
        Me.lbl_Material_Fase_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Ds_Material_Fase_2
        '
        Me.txt_Ds_Material_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Ds_Material_Fase_2.Enabled = False
        Me.txt_Ds_Material_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ds_Material_Fase_2.Location = New System.Drawing.Point(387, 35)
        Me.txt_Ds_Material_Fase_2.MaxLength = 255
        Me.txt_Ds_Material_Fase_2.Name = "txt_Ds_Material_Fase_2"
        Me.txt_Ds_Material_Fase_2.Size = New System.Drawing.Size(538, 23)
        Me.txt_Ds_Material_Fase_2.TabIndex = 19
        Me.txt_Ds_Material_Fase_2.TabStop = False
        '
        'txt_Id_Material_Fase_2
        '
        Me.txt_Id_Material_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Id_Material_Fase_2.Location = New System.Drawing.Point(61, 35)
        Me.txt_Id_Material_Fase_2.MaxLength = 20
        Me.txt_Id_Material_Fase_2.Name = "txt_Id_Material_Fase_2"
        Me.txt_Id_Material_Fase_2.Size = New System.Drawing.Size(130, 23)
        Me.txt_Id_Material_Fase_2.TabIndex = 11
        Me.txt_Id_Material_Fase_2.Text = "0"
        Me.txt_Id_Material_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sg_Material_Fase_1
        '
        Me.txt_Sg_Material_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sg_Material_Fase_1.Enabled = False
        Me.txt_Sg_Material_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Sg_Material_Fase_1.Location = New System.Drawing.Point(337, 6)
        Me.txt_Sg_Material_Fase_1.MaxLength = 3
        Me.txt_Sg_Material_Fase_1.Name = "txt_Sg_Material_Fase_1"
        Me.txt_Sg_Material_Fase_1.Size = New System.Drawing.Size(44, 23)
        Me.txt_Sg_Material_Fase_1.TabIndex = 8
        Me.txt_Sg_Material_Fase_1.TabStop = False
        Me.txt_Sg_Material_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Material_Fase_1
        '
        Me.lbl_Material_Fase_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Material_Fase_1.AutoSize = True
        Me.lbl_Material_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Material_Fase_1.Location = New System.Drawing.Point(8, 9)
        Me.lbl_Material_Fase_1.Name = "lbl_Material_Fase_1"
        Me.lbl_Material_Fase_1.Size = New System.Drawing.Size(42, 15)
        Me.lbl_Material_Fase_1.TabIndex = 0
        Me.lbl_Material_Fase_1.Text = "Fase 1:"
        Me.lbl_Material_Fase_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Ds_Material_Fase_1
        '
        Me.txt_Ds_Material_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Ds_Material_Fase_1.Enabled = False
        Me.txt_Ds_Material_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ds_Material_Fase_1.Location = New System.Drawing.Point(387, 6)
        Me.txt_Ds_Material_Fase_1.MaxLength = 255
        Me.txt_Ds_Material_Fase_1.Name = "txt_Ds_Material_Fase_1"
        Me.txt_Ds_Material_Fase_1.Size = New System.Drawing.Size(538, 23)
        Me.txt_Ds_Material_Fase_1.TabIndex = 9
        Me.txt_Ds_Material_Fase_1.TabStop = False
        '
        'txt_Id_Material_Fase_1
        '
        Me.txt_Id_Material_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Id_Material_Fase_1.Location = New System.Drawing.Point(61, 6)
        Me.txt_Id_Material_Fase_1.MaxLength = 20
        Me.txt_Id_Material_Fase_1.Name = "txt_Id_Material_Fase_1"
        Me.txt_Id_Material_Fase_1.Size = New System.Drawing.Size(130, 23)
        Me.txt_Id_Material_Fase_1.TabIndex = 1
        Me.txt_Id_Material_Fase_1.Text = "0"
        Me.txt_Id_Material_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tclDados_Condutor_tpgIsolacao
        '
        Me.tclDados_Condutor_tpgIsolacao.BackColor = System.Drawing.SystemColors.Control
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Reg_Ult_Isolacao_Neutro)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Reg_Pri_Isolacao_Neutro)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Reg_Prox_Isolacao_Neutro)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Reg_Ant_Isolacao_Neutro)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Cadastro_Isolacao_Neutro)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.txt_Sg_Isolacao_Neutro)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.lbl_Isolacao_Neutro)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.txt_Ds_Isolacao_Neutro)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Localiza_Isolacao_Neutro)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.txt_Id_Isolacao_Neutro)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Reg_Ult_Isolacao_Fase_3)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Reg_Pri_Isolacao_Fase_3)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Reg_Prox_Isolacao_Fase_3)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Reg_Ant_Isolacao_Fase_3)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Cadastro_Isolacao_Fase_3)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.txt_Sg_Isolacao_Fase_3)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.lbl_Isolacao_Fase_3)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.txt_Ds_Isolacao_Fase_3)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Localiza_Isolacao_Fase_3)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.txt_Id_Isolacao_Fase_3)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Reg_Ult_Isolacao_Fase_2)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Reg_Pri_Isolacao_Fase_2)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Reg_Prox_Isolacao_Fase_2)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Reg_Ant_Isolacao_Fase_2)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Cadastro_Isolacao_Fase_2)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.txt_Sg_Isolacao_Fase_2)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.lbl_Isolacao_Fase_2)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.txt_Ds_Isolacao_Fase_2)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Localiza_Isolacao_Fase_2)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.txt_Id_Isolacao_Fase_2)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Reg_Ult_Isolacao_Fase_1)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Reg_Pri_Isolacao_Fase_1)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Reg_Prox_Isolacao_Fase_1)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Reg_Ant_Isolacao_Fase_1)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Cadastro_Isolacao_Fase_1)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.txt_Sg_Isolacao_Fase_1)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.lbl_Isolacao_Fase_1)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.txt_Ds_Isolacao_Fase_1)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.btn_Localiza_Isolacao_Fase_1)
        Me.tclDados_Condutor_tpgIsolacao.Controls.Add(Me.txt_Id_Isolacao_Fase_1)
        Me.tclDados_Condutor_tpgIsolacao.Location = New System.Drawing.Point(4, 22)
        Me.tclDados_Condutor_tpgIsolacao.Name = "tclDados_Condutor_tpgIsolacao"
        Me.tclDados_Condutor_tpgIsolacao.Padding = New System.Windows.Forms.Padding(3)
        Me.tclDados_Condutor_tpgIsolacao.Size = New System.Drawing.Size(930, 132)
        Me.tclDados_Condutor_tpgIsolacao.TabIndex = 1
        Me.tclDados_Condutor_tpgIsolacao.Text = "Isolação"
        '
        'txt_Sg_Isolacao_Neutro
        '
        Me.txt_Sg_Isolacao_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sg_Isolacao_Neutro.Enabled = False
        Me.txt_Sg_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Sg_Isolacao_Neutro.Location = New System.Drawing.Point(337, 93)
        Me.txt_Sg_Isolacao_Neutro.MaxLength = 3
        Me.txt_Sg_Isolacao_Neutro.Name = "txt_Sg_Isolacao_Neutro"
        Me.txt_Sg_Isolacao_Neutro.Size = New System.Drawing.Size(44, 23)
        Me.txt_Sg_Isolacao_Neutro.TabIndex = 38
        Me.txt_Sg_Isolacao_Neutro.TabStop = False
        Me.txt_Sg_Isolacao_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Isolacao_Neutro
        '
        Me.lbl_Isolacao_Neutro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Isolacao_Neutro.AutoSize = True
        Me.lbl_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Isolacao_Neutro.Location = New System.Drawing.Point(8, 96)
        Me.lbl_Isolacao_Neutro.Name = "lbl_Isolacao_Neutro"
        Me.lbl_Isolacao_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.lbl_Isolacao_Neutro.TabIndex = 30
        Me.lbl_Isolacao_Neutro.Text = "Neutro:"
        Me.lbl_Isolacao_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Ds_Isolacao_Neutro
        '
        Me.txt_Ds_Isolacao_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Ds_Isolacao_Neutro.Enabled = False
        Me.txt_Ds_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ds_Isolacao_Neutro.Location = New System.Drawing.Point(387, 93)
        Me.txt_Ds_Isolacao_Neutro.MaxLength = 255
        Me.txt_Ds_Isolacao_Neutro.Name = "txt_Ds_Isolacao_Neutro"
        Me.txt_Ds_Isolacao_Neutro.Size = New System.Drawing.Size(538, 23)
        Me.txt_Ds_Isolacao_Neutro.TabIndex = 39
        Me.txt_Ds_Isolacao_Neutro.TabStop = False
        '
        'txt_Id_Isolacao_Neutro
        '
        Me.txt_Id_Isolacao_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Id_Isolacao_Neutro.Location = New System.Drawing.Point(61, 93)
        Me.txt_Id_Isolacao_Neutro.MaxLength = 20
        Me.txt_Id_Isolacao_Neutro.Name = "txt_Id_Isolacao_Neutro"
        Me.txt_Id_Isolacao_Neutro.Size = New System.Drawing.Size(130, 23)
        Me.txt_Id_Isolacao_Neutro.TabIndex = 31
        Me.txt_Id_Isolacao_Neutro.Text = "0"
        Me.txt_Id_Isolacao_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sg_Isolacao_Fase_3
        '
        Me.txt_Sg_Isolacao_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sg_Isolacao_Fase_3.Enabled = False
        Me.txt_Sg_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Sg_Isolacao_Fase_3.Location = New System.Drawing.Point(337, 64)
        Me.txt_Sg_Isolacao_Fase_3.MaxLength = 3
        Me.txt_Sg_Isolacao_Fase_3.Name = "txt_Sg_Isolacao_Fase_3"
        Me.txt_Sg_Isolacao_Fase_3.Size = New System.Drawing.Size(44, 23)
        Me.txt_Sg_Isolacao_Fase_3.TabIndex = 28
        Me.txt_Sg_Isolacao_Fase_3.TabStop = False
        Me.txt_Sg_Isolacao_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Isolacao_Fase_3
        '
        Me.lbl_Isolacao_Fase_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Isolacao_Fase_3.AutoSize = True
        Me.lbl_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Isolacao_Fase_3.Location = New System.Drawing.Point(8, 67)
        Me.lbl_Isolacao_Fase_3.Name = "lbl_Isolacao_Fase_3"
        Me.lbl_Isolacao_Fase_3.Size = New System.Drawing.Size(42, 15)
        Me.lbl_Isolacao_Fase_3.TabIndex = 20
        Me.lbl_Isolacao_Fase_3.Text = "Fase 3:"
        Me.lbl_Isolacao_Fase_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Ds_Isolacao_Fase_3
        '
        Me.txt_Ds_Isolacao_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Ds_Isolacao_Fase_3.Enabled = False
        Me.txt_Ds_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ds_Isolacao_Fase_3.Location = New System.Drawing.Point(387, 64)
        Me.txt_Ds_Isolacao_Fase_3.MaxLength = 255
        Me.txt_Ds_Isolacao_Fase_3.Name = "txt_Ds_Isolacao_Fase_3"
        Me.txt_Ds_Isolacao_Fase_3.Size = New System.Drawing.Size(538, 23)
        Me.txt_Ds_Isolacao_Fase_3.TabIndex = 29
        Me.txt_Ds_Isolacao_Fase_3.TabStop = False
        '
        'txt_Id_Isolacao_Fase_3
        '
        Me.txt_Id_Isolacao_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Id_Isolacao_Fase_3.Location = New System.Drawing.Point(61, 64)
        Me.txt_Id_Isolacao_Fase_3.MaxLength = 20
        Me.txt_Id_Isolacao_Fase_3.Name = "txt_Id_Isolacao_Fase_3"
        Me.txt_Id_Isolacao_Fase_3.Size = New System.Drawing.Size(130, 23)
        Me.txt_Id_Isolacao_Fase_3.TabIndex = 21
        Me.txt_Id_Isolacao_Fase_3.Text = "0"
        Me.txt_Id_Isolacao_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sg_Isolacao_Fase_2
        '
        Me.txt_Sg_Isolacao_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sg_Isolacao_Fase_2.Enabled = False
        Me.txt_Sg_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Sg_Isolacao_Fase_2.Location = New System.Drawing.Point(337, 35)
        Me.txt_Sg_Isolacao_Fase_2.MaxLength = 3
        Me.txt_Sg_Isolacao_Fase_2.Name = "txt_Sg_Isolacao_Fase_2"
        Me.txt_Sg_Isolacao_Fase_2.Size = New System.Drawing.Size(44, 23)
        Me.txt_Sg_Isolacao_Fase_2.TabIndex = 18
        Me.txt_Sg_Isolacao_Fase_2.TabStop = False
        Me.txt_Sg_Isolacao_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Isolacao_Fase_2
        '
        Me.lbl_Isolacao_Fase_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Isolacao_Fase_2.AutoSize = True
        Me.lbl_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Isolacao_Fase_2.Location = New System.Drawing.Point(8, 38)
        Me.lbl_Isolacao_Fase_2.Name = "lbl_Isolacao_Fase_2"
        Me.lbl_Isolacao_Fase_2.Size = New System.Drawing.Size(42, 15)
        Me.lbl_Isolacao_Fase_2.TabIndex = 10
        Me.lbl_Isolacao_Fase_2.Text = "Fase 2:"
        Me.lbl_Isolacao_Fase_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Ds_Isolacao_Fase_2
        '
        Me.txt_Ds_Isolacao_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Ds_Isolacao_Fase_2.Enabled = False
        Me.txt_Ds_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ds_Isolacao_Fase_2.Location = New System.Drawing.Point(387, 35)
        Me.txt_Ds_Isolacao_Fase_2.MaxLength = 255
        Me.txt_Ds_Isolacao_Fase_2.Name = "txt_Ds_Isolacao_Fase_2"
        Me.txt_Ds_Isolacao_Fase_2.Size = New System.Drawing.Size(538, 23)
        Me.txt_Ds_Isolacao_Fase_2.TabIndex = 19
        Me.txt_Ds_Isolacao_Fase_2.TabStop = False
        '
        'txt_Id_Isolacao_Fase_2
        '
        Me.txt_Id_Isolacao_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Id_Isolacao_Fase_2.Location = New System.Drawing.Point(61, 35)
        Me.txt_Id_Isolacao_Fase_2.MaxLength = 20
        Me.txt_Id_Isolacao_Fase_2.Name = "txt_Id_Isolacao_Fase_2"
        Me.txt_Id_Isolacao_Fase_2.Size = New System.Drawing.Size(130, 23)
        Me.txt_Id_Isolacao_Fase_2.TabIndex = 11
        Me.txt_Id_Isolacao_Fase_2.Text = "0"
        Me.txt_Id_Isolacao_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sg_Isolacao_Fase_1
        '
        Me.txt_Sg_Isolacao_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sg_Isolacao_Fase_1.Enabled = False
        Me.txt_Sg_Isolacao_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Sg_Isolacao_Fase_1.Location = New System.Drawing.Point(337, 6)
        Me.txt_Sg_Isolacao_Fase_1.MaxLength = 3
        Me.txt_Sg_Isolacao_Fase_1.Name = "txt_Sg_Isolacao_Fase_1"
        Me.txt_Sg_Isolacao_Fase_1.Size = New System.Drawing.Size(44, 23)
        Me.txt_Sg_Isolacao_Fase_1.TabIndex = 8
        Me.txt_Sg_Isolacao_Fase_1.TabStop = False
        Me.txt_Sg_Isolacao_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Isolacao_Fase_1
        '
        Me.lbl_Isolacao_Fase_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Isolacao_Fase_1.AutoSize = True
        Me.lbl_Isolacao_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Isolacao_Fase_1.Location = New System.Drawing.Point(8, 9)
        Me.lbl_Isolacao_Fase_1.Name = "lbl_Isolacao_Fase_1"
        Me.lbl_Isolacao_Fase_1.Size = New System.Drawing.Size(42, 15)
        Me.lbl_Isolacao_Fase_1.TabIndex = 0
        Me.lbl_Isolacao_Fase_1.Text = "Fase 1:"
        Me.lbl_Isolacao_Fase_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Ds_Isolacao_Fase_1
        '
        Me.txt_Ds_Isolacao_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Ds_Isolacao_Fase_1.Enabled = False
        Me.txt_Ds_Isolacao_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ds_Isolacao_Fase_1.Location = New System.Drawing.Point(387, 6)
        Me.txt_Ds_Isolacao_Fase_1.MaxLength = 255
        Me.txt_Ds_Isolacao_Fase_1.Name = "txt_Ds_Isolacao_Fase_1"
        Me.txt_Ds_Isolacao_Fase_1.Size = New System.Drawing.Size(538, 23)
        Me.txt_Ds_Isolacao_Fase_1.TabIndex = 9
        Me.txt_Ds_Isolacao_Fase_1.TabStop = False
        '
        'txt_Id_Isolacao_Fase_1
        '
        Me.txt_Id_Isolacao_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Id_Isolacao_Fase_1.Location = New System.Drawing.Point(61, 6)
        Me.txt_Id_Isolacao_Fase_1.MaxLength = 20
        Me.txt_Id_Isolacao_Fase_1.Name = "txt_Id_Isolacao_Fase_1"
        Me.txt_Id_Isolacao_Fase_1.Size = New System.Drawing.Size(130, 23)
        Me.txt_Id_Isolacao_Fase_1.TabIndex = 1
        Me.txt_Id_Isolacao_Fase_1.Text = "0"
        Me.txt_Id_Isolacao_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tclDados_Condutor_tpgBitola
        '
        Me.tclDados_Condutor_tpgBitola.BackColor = System.Drawing.SystemColors.Control
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Reg_Ult_Bitola_Neutro)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Reg_Pri_Bitola_Neutro)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Reg_Prox_Bitola_Neutro)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Reg_Ant_Bitola_Neutro)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Cadastro_Bitola_Neutro)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.txt_Sg_Bitola_Neutro)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.lbl_Bitola_Neutro)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.txt_Ds_Bitola_Neutro)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Localiza_Bitola_Neutro)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.txt_Id_Bitola_Neutro)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Reg_Ult_Bitola_Fase_3)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Reg_Pri_Bitola_Fase_3)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Reg_Prox_Bitola_Fase_3)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Reg_Ant_Bitola_Fase_3)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Cadastro_Bitola_Fase_3)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.txt_Sg_Bitola_Fase_3)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.lbl_Bitola_Fase_3)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.txt_Ds_Bitola_Fase_3)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Localiza_Bitola_Fase_3)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.txt_Id_Bitola_Fase_3)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Reg_Ult_Bitola_Fase_2)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Reg_Pri_Bitola_Fase_2)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Reg_Prox_Bitola_Fase_2)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Reg_Ant_Bitola_Fase_2)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Cadastro_Bitola_Fase_2)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.txt_Sg_Bitola_Fase_2)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.lbl_Bitola_Fase_2)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.txt_Ds_Bitola_Fase_2)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Localiza_Bitola_Fase_2)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.txt_Id_Bitola_Fase_2)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Reg_Ult_Bitola_Fase_1)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Reg_Pri_Bitola_Fase_1)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Reg_Prox_Bitola_Fase_1)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Reg_Ant_Bitola_Fase_1)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Cadastro_Bitola_Fase_1)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.txt_Sg_Bitola_Fase_1)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.lbl_Bitola_Fase_1)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.txt_Ds_Bitola_Fase_1)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.btn_Localiza_Bitola_Fase_1)
        Me.tclDados_Condutor_tpgBitola.Controls.Add(Me.txt_Id_Bitola_Fase_1)
        Me.tclDados_Condutor_tpgBitola.Location = New System.Drawing.Point(4, 22)
        Me.tclDados_Condutor_tpgBitola.Name = "tclDados_Condutor_tpgBitola"
        Me.tclDados_Condutor_tpgBitola.Padding = New System.Windows.Forms.Padding(3)
        Me.tclDados_Condutor_tpgBitola.Size = New System.Drawing.Size(930, 132)
        Me.tclDados_Condutor_tpgBitola.TabIndex = 2
        Me.tclDados_Condutor_tpgBitola.Text = "Bitola"
        '
        'txt_Sg_Bitola_Neutro
        '
        Me.txt_Sg_Bitola_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sg_Bitola_Neutro.Enabled = False
        Me.txt_Sg_Bitola_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Sg_Bitola_Neutro.Location = New System.Drawing.Point(337, 93)
        Me.txt_Sg_Bitola_Neutro.MaxLength = 20
        Me.txt_Sg_Bitola_Neutro.Name = "txt_Sg_Bitola_Neutro"
        Me.txt_Sg_Bitola_Neutro.Size = New System.Drawing.Size(103, 23)
        Me.txt_Sg_Bitola_Neutro.TabIndex = 38
        Me.txt_Sg_Bitola_Neutro.TabStop = False
        Me.txt_Sg_Bitola_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Bitola_Neutro
        '
        Me.lbl_Bitola_Neutro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Bitola_Neutro.AutoSize = True
        Me.lbl_Bitola_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Bitola_Neutro.Location = New System.Drawing.Point(8, 96)
        Me.lbl_Bitola_Neutro.Name = "lbl_Bitola_Neutro"
        Me.lbl_Bitola_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.lbl_Bitola_Neutro.TabIndex = 30
        Me.lbl_Bitola_Neutro.Text = "Neutro:"
        Me.lbl_Bitola_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Ds_Bitola_Neutro
        '
        Me.txt_Ds_Bitola_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Ds_Bitola_Neutro.Enabled = False
        Me.txt_Ds_Bitola_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ds_Bitola_Neutro.Location = New System.Drawing.Point(446, 93)
        Me.txt_Ds_Bitola_Neutro.MaxLength = 255
        Me.txt_Ds_Bitola_Neutro.Name = "txt_Ds_Bitola_Neutro"
        Me.txt_Ds_Bitola_Neutro.Size = New System.Drawing.Size(479, 23)
        Me.txt_Ds_Bitola_Neutro.TabIndex = 39
        Me.txt_Ds_Bitola_Neutro.TabStop = False
        '
        'txt_Id_Bitola_Neutro
        '
        Me.txt_Id_Bitola_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Id_Bitola_Neutro.Location = New System.Drawing.Point(61, 93)
        Me.txt_Id_Bitola_Neutro.MaxLength = 20
        Me.txt_Id_Bitola_Neutro.Name = "txt_Id_Bitola_Neutro"
        Me.txt_Id_Bitola_Neutro.Size = New System.Drawing.Size(130, 23)
        Me.txt_Id_Bitola_Neutro.TabIndex = 31
        Me.txt_Id_Bitola_Neutro.Text = "0"
        Me.txt_Id_Bitola_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sg_Bitola_Fase_3
        '
        Me.txt_Sg_Bitola_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sg_Bitola_Fase_3.Enabled = False
        Me.txt_Sg_Bitola_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Sg_Bitola_Fase_3.Location = New System.Drawing.Point(337, 64)
        Me.txt_Sg_Bitola_Fase_3.MaxLength = 20
        Me.txt_Sg_Bitola_Fase_3.Name = "txt_Sg_Bitola_Fase_3"
        Me.txt_Sg_Bitola_Fase_3.Size = New System.Drawing.Size(103, 23)
        Me.txt_Sg_Bitola_Fase_3.TabIndex = 28
        Me.txt_Sg_Bitola_Fase_3.TabStop = False
        Me.txt_Sg_Bitola_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Bitola_Fase_3
        '
        Me.lbl_Bitola_Fase_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Bitola_Fase_3.AutoSize = True
        Me.lbl_Bitola_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Bitola_Fase_3.Location = New System.Drawing.Point(8, 67)
        Me.lbl_Bitola_Fase_3.Name = "lbl_Bitola_Fase_3"
        Me.lbl_Bitola_Fase_3.Size = New System.Drawing.Size(42, 15)
        Me.lbl_Bitola_Fase_3.TabIndex = 20
        Me.lbl_Bitola_Fase_3.Text = "Fase 3:"
        Me.lbl_Bitola_Fase_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Ds_Bitola_Fase_3
        '
        Me.txt_Ds_Bitola_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Ds_Bitola_Fase_3.Enabled = False
        Me.txt_Ds_Bitola_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ds_Bitola_Fase_3.Location = New System.Drawing.Point(446, 64)
        Me.txt_Ds_Bitola_Fase_3.MaxLength = 255
        Me.txt_Ds_Bitola_Fase_3.Name = "txt_Ds_Bitola_Fase_3"
        Me.txt_Ds_Bitola_Fase_3.Size = New System.Drawing.Size(479, 23)
        Me.txt_Ds_Bitola_Fase_3.TabIndex = 29
        Me.txt_Ds_Bitola_Fase_3.TabStop = False
        '
        'txt_Id_Bitola_Fase_3
        '
        Me.txt_Id_Bitola_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Id_Bitola_Fase_3.Location = New System.Drawing.Point(61, 64)
        Me.txt_Id_Bitola_Fase_3.MaxLength = 20
        Me.txt_Id_Bitola_Fase_3.Name = "txt_Id_Bitola_Fase_3"
        Me.txt_Id_Bitola_Fase_3.Size = New System.Drawing.Size(130, 23)
        Me.txt_Id_Bitola_Fase_3.TabIndex = 21
        Me.txt_Id_Bitola_Fase_3.Text = "0"
        Me.txt_Id_Bitola_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sg_Bitola_Fase_2
        '
        Me.txt_Sg_Bitola_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sg_Bitola_Fase_2.Enabled = False
        Me.txt_Sg_Bitola_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Sg_Bitola_Fase_2.Location = New System.Drawing.Point(337, 35)
        Me.txt_Sg_Bitola_Fase_2.MaxLength = 20
        Me.txt_Sg_Bitola_Fase_2.Name = "txt_Sg_Bitola_Fase_2"
        Me.txt_Sg_Bitola_Fase_2.Size = New System.Drawing.Size(103, 23)
        Me.txt_Sg_Bitola_Fase_2.TabIndex = 18
        Me.txt_Sg_Bitola_Fase_2.TabStop = False
        Me.txt_Sg_Bitola_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Bitola_Fase_2
        '
        Me.lbl_Bitola_Fase_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Bitola_Fase_2.AutoSize = True
        Me.lbl_Bitola_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Bitola_Fase_2.Location = New System.Drawing.Point(8, 38)
        Me.lbl_Bitola_Fase_2.Name = "lbl_Bitola_Fase_2"
        Me.lbl_Bitola_Fase_2.Size = New System.Drawing.Size(42, 15)
        Me.lbl_Bitola_Fase_2.TabIndex = 10
        Me.lbl_Bitola_Fase_2.Text = "Fase 2:"
        Me.lbl_Bitola_Fase_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Ds_Bitola_Fase_2
        '
        Me.txt_Ds_Bitola_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Ds_Bitola_Fase_2.Enabled = False
        Me.txt_Ds_Bitola_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ds_Bitola_Fase_2.Location = New System.Drawing.Point(446, 35)
        Me.txt_Ds_Bitola_Fase_2.MaxLength = 255
        Me.txt_Ds_Bitola_Fase_2.Name = "txt_Ds_Bitola_Fase_2"
        Me.txt_Ds_Bitola_Fase_2.Size = New System.Drawing.Size(479, 23)
        Me.txt_Ds_Bitola_Fase_2.TabIndex = 19
        Me.txt_Ds_Bitola_Fase_2.TabStop = False
        '
        'txt_Id_Bitola_Fase_2
        '
        Me.txt_Id_Bitola_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Id_Bitola_Fase_2.Location = New System.Drawing.Point(61, 35)
        Me.txt_Id_Bitola_Fase_2.MaxLength = 20
        Me.txt_Id_Bitola_Fase_2.Name = "txt_Id_Bitola_Fase_2"
        Me.txt_Id_Bitola_Fase_2.Size = New System.Drawing.Size(130, 23)
        Me.txt_Id_Bitola_Fase_2.TabIndex = 11
        Me.txt_Id_Bitola_Fase_2.Text = "0"
        Me.txt_Id_Bitola_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sg_Bitola_Fase_1
        '
        Me.txt_Sg_Bitola_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sg_Bitola_Fase_1.Enabled = False
        Me.txt_Sg_Bitola_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Sg_Bitola_Fase_1.Location = New System.Drawing.Point(337, 6)
        Me.txt_Sg_Bitola_Fase_1.MaxLength = 20
        Me.txt_Sg_Bitola_Fase_1.Name = "txt_Sg_Bitola_Fase_1"
        Me.txt_Sg_Bitola_Fase_1.Size = New System.Drawing.Size(103, 23)
        Me.txt_Sg_Bitola_Fase_1.TabIndex = 8
        Me.txt_Sg_Bitola_Fase_1.TabStop = False
        Me.txt_Sg_Bitola_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Bitola_Fase_1
        '
        Me.lbl_Bitola_Fase_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Bitola_Fase_1.AutoSize = True
        Me.lbl_Bitola_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Bitola_Fase_1.Location = New System.Drawing.Point(8, 9)
        Me.lbl_Bitola_Fase_1.Name = "lbl_Bitola_Fase_1"
        Me.lbl_Bitola_Fase_1.Size = New System.Drawing.Size(42, 15)
        Me.lbl_Bitola_Fase_1.TabIndex = 0
        Me.lbl_Bitola_Fase_1.Text = "Fase 1:"
        Me.lbl_Bitola_Fase_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Ds_Bitola_Fase_1
        '
        Me.txt_Ds_Bitola_Fase_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Ds_Bitola_Fase_1.Enabled = False
        Me.txt_Ds_Bitola_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ds_Bitola_Fase_1.Location = New System.Drawing.Point(446, 6)
        Me.txt_Ds_Bitola_Fase_1.MaxLength = 255
        Me.txt_Ds_Bitola_Fase_1.Name = "txt_Ds_Bitola_Fase_1"
        Me.txt_Ds_Bitola_Fase_1.Size = New System.Drawing.Size(479, 23)
        Me.txt_Ds_Bitola_Fase_1.TabIndex = 9
        Me.txt_Ds_Bitola_Fase_1.TabStop = False
        '
        'txt_Id_Bitola_Fase_1
        '
        Me.txt_Id_Bitola_Fase_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Id_Bitola_Fase_1.Location = New System.Drawing.Point(61, 6)
        Me.txt_Id_Bitola_Fase_1.MaxLength = 20
        Me.txt_Id_Bitola_Fase_1.Name = "txt_Id_Bitola_Fase_1"
        Me.txt_Id_Bitola_Fase_1.Size = New System.Drawing.Size(130, 23)
        Me.txt_Id_Bitola_Fase_1.TabIndex = 1
        Me.txt_Id_Bitola_Fase_1.Text = "0"
        Me.txt_Id_Bitola_Fase_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tclDados_Condutor_tpgOutros
        '
        Me.tclDados_Condutor_tpgOutros.BackColor = System.Drawing.SystemColors.Control
        Me.tclDados_Condutor_tpgOutros.Controls.Add(Me.txt_Vl_Fator_Conversao)
        Me.tclDados_Condutor_tpgOutros.Controls.Add(Me.lbl_Vl_Fator_Conversao)
        Me.tclDados_Condutor_tpgOutros.Controls.Add(Me.gbx_Dados_Corrente)
        Me.tclDados_Condutor_tpgOutros.Controls.Add(Me.gbx_Dados_R1_X1_Positiva)
        Me.tclDados_Condutor_tpgOutros.Location = New System.Drawing.Point(4, 22)
        Me.tclDados_Condutor_tpgOutros.Name = "tclDados_Condutor_tpgOutros"
        Me.tclDados_Condutor_tpgOutros.Padding = New System.Windows.Forms.Padding(3)
        Me.tclDados_Condutor_tpgOutros.Size = New System.Drawing.Size(930, 132)
        Me.tclDados_Condutor_tpgOutros.TabIndex = 3
        Me.tclDados_Condutor_tpgOutros.Text = "Outros"
        '
        'txt_Vl_Fator_Conversao
        '
        Me.txt_Vl_Fator_Conversao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Vl_Fator_Conversao.Location = New System.Drawing.Point(574, 29)
        Me.txt_Vl_Fator_Conversao.MaxLength = 20
        Me.txt_Vl_Fator_Conversao.Name = "txt_Vl_Fator_Conversao"
        Me.txt_Vl_Fator_Conversao.Size = New System.Drawing.Size(117, 23)
        Me.txt_Vl_Fator_Conversao.TabIndex = 3
        Me.txt_Vl_Fator_Conversao.Text = "0,00000"
        Me.txt_Vl_Fator_Conversao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Vl_Fator_Conversao
        '
        Me.lbl_Vl_Fator_Conversao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Vl_Fator_Conversao.AutoSize = True
        Me.lbl_Vl_Fator_Conversao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Vl_Fator_Conversao.Location = New System.Drawing.Point(455, 32)
        Me.lbl_Vl_Fator_Conversao.Name = "lbl_Vl_Fator_Conversao"
        Me.lbl_Vl_Fator_Conversao.Size = New System.Drawing.Size(96, 15)
        Me.lbl_Vl_Fator_Conversao.TabIndex = 2
        Me.lbl_Vl_Fator_Conversao.Text = "Fator Conversão:"
        Me.lbl_Vl_Fator_Conversao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'gbx_Dados_Corrente
        '
        Me.gbx_Dados_Corrente.Controls.Add(Me.txt_Vl_Corrente_Maxima)
        Me.gbx_Dados_Corrente.Controls.Add(Me.lbl_Vl_Corrente_Maxima)
        Me.gbx_Dados_Corrente.Controls.Add(Me.txt_Vl_Corrente_Nominal)
        Me.gbx_Dados_Corrente.Controls.Add(Me.lbl_Vl_Corrente_Nominal)
        Me.gbx_Dados_Corrente.Location = New System.Drawing.Point(5, 62)
        Me.gbx_Dados_Corrente.Name = "gbx_Dados_Corrente"
        Me.gbx_Dados_Corrente.Size = New System.Drawing.Size(429, 50)
        Me.gbx_Dados_Corrente.TabIndex = 1
        Me.gbx_Dados_Corrente.TabStop = False
        Me.gbx_Dados_Corrente.Text = "Corrente"
        '
        'txt_Vl_Corrente_Maxima
        '
        Me.txt_Vl_Corrente_Maxima.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Vl_Corrente_Maxima.Location = New System.Drawing.Point(292, 22)
        Me.txt_Vl_Corrente_Maxima.MaxLength = 20
        Me.txt_Vl_Corrente_Maxima.Name = "txt_Vl_Corrente_Maxima"
        Me.txt_Vl_Corrente_Maxima.Size = New System.Drawing.Size(117, 23)
        Me.txt_Vl_Corrente_Maxima.TabIndex = 3
        Me.txt_Vl_Corrente_Maxima.Text = "0,00000"
        Me.txt_Vl_Corrente_Maxima.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Vl_Corrente_Maxima
        '
        Me.lbl_Vl_Corrente_Maxima.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Vl_Corrente_Maxima.AutoSize = True
        Me.lbl_Vl_Corrente_Maxima.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Vl_Corrente_Maxima.Location = New System.Drawing.Point(225, 26)
        Me.lbl_Vl_Corrente_Maxima.Name = "lbl_Vl_Corrente_Maxima"
        Me.lbl_Vl_Corrente_Maxima.Size = New System.Drawing.Size(53, 15)
        Me.lbl_Vl_Corrente_Maxima.TabIndex = 2
        Me.lbl_Vl_Corrente_Maxima.Text = "Máxima:"
        Me.lbl_Vl_Corrente_Maxima.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Vl_Corrente_Nominal
        '
        Me.txt_Vl_Corrente_Nominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Vl_Corrente_Nominal.Location = New System.Drawing.Point(100, 22)
        Me.txt_Vl_Corrente_Nominal.MaxLength = 20
        Me.txt_Vl_Corrente_Nominal.Name = "txt_Vl_Corrente_Nominal"
        Me.txt_Vl_Corrente_Nominal.Size = New System.Drawing.Size(117, 23)
        Me.txt_Vl_Corrente_Nominal.TabIndex = 1
        Me.txt_Vl_Corrente_Nominal.Text = "0,00000"
        Me.txt_Vl_Corrente_Nominal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Vl_Corrente_Nominal
        '
        Me.lbl_Vl_Corrente_Nominal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Vl_Corrente_Nominal.AutoSize = True
        Me.lbl_Vl_Corrente_Nominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Vl_Corrente_Nominal.Location = New System.Drawing.Point(10, 26)
        Me.lbl_Vl_Corrente_Nominal.Name = "lbl_Vl_Corrente_Nominal"
        Me.lbl_Vl_Corrente_Nominal.Size = New System.Drawing.Size(56, 15)
        Me.lbl_Vl_Corrente_Nominal.TabIndex = 0
        Me.lbl_Vl_Corrente_Nominal.Text = "Nominal:"
        Me.lbl_Vl_Corrente_Nominal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'gbx_Dados_R1_X1_Positiva
        '
        Me.gbx_Dados_R1_X1_Positiva.Controls.Add(Me.txt_Vl_X1)
        Me.gbx_Dados_R1_X1_Positiva.Controls.Add(Me.lbl_Vl_X1)
        Me.gbx_Dados_R1_X1_Positiva.Controls.Add(Me.txt_Vl_R1)
        Me.gbx_Dados_R1_X1_Positiva.Controls.Add(Me.lbl_Vl_R1)
        Me.gbx_Dados_R1_X1_Positiva.Location = New System.Drawing.Point(5, 6)
        Me.gbx_Dados_R1_X1_Positiva.Name = "gbx_Dados_R1_X1_Positiva"
        Me.gbx_Dados_R1_X1_Positiva.Size = New System.Drawing.Size(429, 50)
        Me.gbx_Dados_R1_X1_Positiva.TabIndex = 0
        Me.gbx_Dados_R1_X1_Positiva.TabStop = False
        Me.gbx_Dados_R1_X1_Positiva.Text = "Positiva Omega"
        '
        'txt_Vl_X1
        '
        Me.txt_Vl_X1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Vl_X1.Location = New System.Drawing.Point(292, 22)
        Me.txt_Vl_X1.MaxLength = 20
        Me.txt_Vl_X1.Name = "txt_Vl_X1"
        Me.txt_Vl_X1.Size = New System.Drawing.Size(117, 23)
        Me.txt_Vl_X1.TabIndex = 3
        Me.txt_Vl_X1.Text = "0,00000"
        Me.txt_Vl_X1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Vl_X1
        '
        Me.lbl_Vl_X1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Vl_X1.AutoSize = True
        Me.lbl_Vl_X1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Vl_X1.Location = New System.Drawing.Point(225, 26)
        Me.lbl_Vl_X1.Name = "lbl_Vl_X1"
        Me.lbl_Vl_X1.Size = New System.Drawing.Size(61, 15)
        Me.lbl_Vl_X1.TabIndex = 2
        Me.lbl_Vl_X1.Text = "Reatância:"
        Me.lbl_Vl_X1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Vl_R1
        '
        Me.txt_Vl_R1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Vl_R1.Location = New System.Drawing.Point(100, 22)
        Me.txt_Vl_R1.MaxLength = 20
        Me.txt_Vl_R1.Name = "txt_Vl_R1"
        Me.txt_Vl_R1.Size = New System.Drawing.Size(117, 23)
        Me.txt_Vl_R1.TabIndex = 1
        Me.txt_Vl_R1.Text = "0,00000"
        Me.txt_Vl_R1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Vl_R1
        '
        Me.lbl_Vl_R1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Vl_R1.AutoSize = True
        Me.lbl_Vl_R1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Vl_R1.Location = New System.Drawing.Point(10, 26)
        Me.lbl_Vl_R1.Name = "lbl_Vl_R1"
        Me.lbl_Vl_R1.Size = New System.Drawing.Size(68, 15)
        Me.lbl_Vl_R1.TabIndex = 0
        Me.lbl_Vl_R1.Text = "Resistência:"
        Me.lbl_Vl_R1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btn_Reg_Ult_Tipo_Classe)
        Me.Panel1.Controls.Add(Me.btn_Reg_Pri_Tipo_Classe)
        Me.Panel1.Controls.Add(Me.btn_Reg_Prox_Tipo_Classe)
        Me.Panel1.Controls.Add(Me.btn_Reg_Ant_Tipo_Classe)
        Me.Panel1.Controls.Add(Me.btn_Cadastro_Tipo_Classe)
        Me.Panel1.Controls.Add(Me.txt_Sg_Tipo_Classe)
        Me.Panel1.Controls.Add(Me.lbl_Tipo_Classe)
        Me.Panel1.Controls.Add(Me.txt_Ds_Tipo_Classe)
        Me.Panel1.Controls.Add(Me.btn_Localiza_Tipo_Classe)
        Me.Panel1.Controls.Add(Me.txt_Id_Tipo_Classe)
        Me.Panel1.Location = New System.Drawing.Point(32, 499)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1086, 46)
        Me.Panel1.TabIndex = 86
        '
        'txt_Sg_Tipo_Classe
        '
        Me.txt_Sg_Tipo_Classe.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sg_Tipo_Classe.Enabled = False
        Me.txt_Sg_Tipo_Classe.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Sg_Tipo_Classe.Location = New System.Drawing.Point(458, 12)
        Me.txt_Sg_Tipo_Classe.MaxLength = 4
        Me.txt_Sg_Tipo_Classe.Name = "txt_Sg_Tipo_Classe"
        Me.txt_Sg_Tipo_Classe.Size = New System.Drawing.Size(43, 23)
        Me.txt_Sg_Tipo_Classe.TabIndex = 8
        Me.txt_Sg_Tipo_Classe.TabStop = False
        Me.txt_Sg_Tipo_Classe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Tipo_Classe
        '
        Me.lbl_Tipo_Classe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Tipo_Classe.AutoSize = True
        Me.lbl_Tipo_Classe.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tipo_Classe.Location = New System.Drawing.Point(85, 15)
        Me.lbl_Tipo_Classe.Name = "lbl_Tipo_Classe"
        Me.lbl_Tipo_Classe.Size = New System.Drawing.Size(69, 15)
        Me.lbl_Tipo_Classe.TabIndex = 0
        Me.lbl_Tipo_Classe.Text = "Tipo Classe:"
        Me.lbl_Tipo_Classe.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Ds_Tipo_Classe
        '
        Me.txt_Ds_Tipo_Classe.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Ds_Tipo_Classe.Enabled = False
        Me.txt_Ds_Tipo_Classe.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ds_Tipo_Classe.Location = New System.Drawing.Point(507, 12)
        Me.txt_Ds_Tipo_Classe.MaxLength = 255
        Me.txt_Ds_Tipo_Classe.Name = "txt_Ds_Tipo_Classe"
        Me.txt_Ds_Tipo_Classe.Size = New System.Drawing.Size(495, 23)
        Me.txt_Ds_Tipo_Classe.TabIndex = 9
        Me.txt_Ds_Tipo_Classe.TabStop = False
        '
        'txt_Id_Tipo_Classe
        '
        Me.txt_Id_Tipo_Classe.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Id_Tipo_Classe.Location = New System.Drawing.Point(182, 12)
        Me.txt_Id_Tipo_Classe.MaxLength = 20
        Me.txt_Id_Tipo_Classe.Name = "txt_Id_Tipo_Classe"
        Me.txt_Id_Tipo_Classe.Size = New System.Drawing.Size(130, 23)
        Me.txt_Id_Tipo_Classe.TabIndex = 1
        Me.txt_Id_Tipo_Classe.Text = "0"
        Me.txt_Id_Tipo_Classe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Un_Consumidor
        '
        Me.Txt_Id_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Consumidor.Location = New System.Drawing.Point(208, 551)
        Me.Txt_Id_Un_Consumidor.MaxLength = 20
        Me.Txt_Id_Un_Consumidor.Name = "Txt_Id_Un_Consumidor"
        Me.Txt_Id_Un_Consumidor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Consumidor.TabIndex = 88
        Me.Txt_Id_Un_Consumidor.Text = "0"
        Me.Txt_Id_Un_Consumidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Un_Consumidor
        '
        Me.Lbl_Un_Consumidor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Un_Consumidor.AutoSize = True
        Me.Lbl_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Un_Consumidor.Location = New System.Drawing.Point(112, 554)
        Me.Lbl_Un_Consumidor.Name = "Lbl_Un_Consumidor"
        Me.Lbl_Un_Consumidor.Size = New System.Drawing.Size(94, 15)
        Me.Lbl_Un_Consumidor.TabIndex = 87
        Me.Lbl_Un_Consumidor.Text = "Un.Consumidor:"
        Me.Lbl_Un_Consumidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Un_Consumidor
        '
        Me.Txt_Ds_Un_Consumidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Un_Consumidor.Enabled = False
        Me.Txt_Ds_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Consumidor.Location = New System.Drawing.Point(484, 551)
        Me.Txt_Ds_Un_Consumidor.MaxLength = 255
        Me.Txt_Ds_Un_Consumidor.Name = "Txt_Ds_Un_Consumidor"
        Me.Txt_Ds_Un_Consumidor.Size = New System.Drawing.Size(558, 23)
        Me.Txt_Ds_Un_Consumidor.TabIndex = 95
        Me.Txt_Ds_Un_Consumidor.TabStop = False
        '
        'Lbl_Material_Almox
        '
        Me.Lbl_Material_Almox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Material_Almox.AutoSize = True
        Me.Lbl_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox.Location = New System.Drawing.Point(82, 474)
        Me.Lbl_Material_Almox.Name = "Lbl_Material_Almox"
        Me.Lbl_Material_Almox.Size = New System.Drawing.Size(56, 15)
        Me.Lbl_Material_Almox.TabIndex = 96
        Me.Lbl_Material_Almox.Text = "C.Almox:"
        Me.Lbl_Material_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox
        '
        Me.Txt_Ds_Material_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox.Enabled = False
        Me.Txt_Ds_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox.Location = New System.Drawing.Point(401, 470)
        Me.Txt_Ds_Material_Almox.MaxLength = 255
        Me.Txt_Ds_Material_Almox.Name = "Txt_Ds_Material_Almox"
        Me.Txt_Ds_Material_Almox.Size = New System.Drawing.Size(628, 23)
        Me.Txt_Ds_Material_Almox.TabIndex = 103
        '
        'Txt_Id_Material_Almox
        '
        Me.Txt_Id_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox.Location = New System.Drawing.Point(148, 470)
        Me.Txt_Id_Material_Almox.MaxLength = 20
        Me.Txt_Id_Material_Almox.Name = "Txt_Id_Material_Almox"
        Me.Txt_Id_Material_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox.TabIndex = 97
        Me.Txt_Id_Material_Almox.Text = "0"
        Me.Txt_Id_Material_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Reg_Ult_Tipo_Protecao
        '
        Me.Btn_Reg_Ult_Tipo_Protecao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Protecao.Location = New System.Drawing.Point(388, 235)
        Me.Btn_Reg_Ult_Tipo_Protecao.Name = "Btn_Reg_Ult_Tipo_Protecao"
        Me.Btn_Reg_Ult_Tipo_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Protecao.TabIndex = 110
        Me.Btn_Reg_Ult_Tipo_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Protecao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Protecao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Protecao
        '
        Me.Btn_Reg_Pri_Tipo_Protecao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Protecao.Location = New System.Drawing.Point(319, 235)
        Me.Btn_Reg_Pri_Tipo_Protecao.Name = "Btn_Reg_Pri_Tipo_Protecao"
        Me.Btn_Reg_Pri_Tipo_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Protecao.TabIndex = 107
        Me.Btn_Reg_Pri_Tipo_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Protecao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Protecao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Protecao
        '
        Me.Btn_Reg_Prox_Tipo_Protecao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Protecao.Location = New System.Drawing.Point(365, 235)
        Me.Btn_Reg_Prox_Tipo_Protecao.Name = "Btn_Reg_Prox_Tipo_Protecao"
        Me.Btn_Reg_Prox_Tipo_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Protecao.TabIndex = 109
        Me.Btn_Reg_Prox_Tipo_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Protecao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Protecao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Protecao
        '
        Me.Btn_Reg_Ant_Tipo_Protecao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Protecao.Location = New System.Drawing.Point(342, 235)
        Me.Btn_Reg_Ant_Tipo_Protecao.Name = "Btn_Reg_Ant_Tipo_Protecao"
        Me.Btn_Reg_Ant_Tipo_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Protecao.TabIndex = 108
        Me.Btn_Reg_Ant_Tipo_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Protecao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Protecao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Protecao
        '
        Me.Btn_Cadastro_Tipo_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Protecao.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Protecao.Location = New System.Drawing.Point(411, 235)
        Me.Btn_Cadastro_Tipo_Protecao.Name = "Btn_Cadastro_Tipo_Protecao"
        Me.Btn_Cadastro_Tipo_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Protecao.TabIndex = 111
        Me.Btn_Cadastro_Tipo_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Protecao, "Chama Cadastro")
        Me.Btn_Cadastro_Tipo_Protecao.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Protecao
        '
        Me.Txt_Sg_Tipo_Protecao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Protecao.Enabled = False
        Me.Txt_Sg_Tipo_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Protecao.Location = New System.Drawing.Point(438, 235)
        Me.Txt_Sg_Tipo_Protecao.MaxLength = 2
        Me.Txt_Sg_Tipo_Protecao.Name = "Txt_Sg_Tipo_Protecao"
        Me.Txt_Sg_Tipo_Protecao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Tipo_Protecao.TabIndex = 112
        Me.Txt_Sg_Tipo_Protecao.TabStop = False
        Me.Txt_Sg_Tipo_Protecao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Protecao
        '
        Me.Lbl_Tipo_Protecao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Protecao.AutoSize = True
        Me.Lbl_Tipo_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Protecao.Location = New System.Drawing.Point(96, 238)
        Me.Lbl_Tipo_Protecao.Name = "Lbl_Tipo_Protecao"
        Me.Lbl_Tipo_Protecao.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Tipo_Protecao.TabIndex = 104
        Me.Lbl_Tipo_Protecao.Text = "Proteção:"
        Me.Lbl_Tipo_Protecao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Protecao
        '
        Me.Txt_Ds_Tipo_Protecao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Protecao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Protecao.Enabled = False
        Me.Txt_Ds_Tipo_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Protecao.Location = New System.Drawing.Point(477, 235)
        Me.Txt_Ds_Tipo_Protecao.MaxLength = 255
        Me.Txt_Ds_Tipo_Protecao.Name = "Txt_Ds_Tipo_Protecao"
        Me.Txt_Ds_Tipo_Protecao.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Tipo_Protecao.TabIndex = 113
        Me.Txt_Ds_Tipo_Protecao.TabStop = False
        '
        'Btn_Localiza_Tipo_Protecao
        '
        Me.Btn_Localiza_Tipo_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Protecao.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Protecao.Location = New System.Drawing.Point(296, 235)
        Me.Btn_Localiza_Tipo_Protecao.Name = "Btn_Localiza_Tipo_Protecao"
        Me.Btn_Localiza_Tipo_Protecao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Protecao.TabIndex = 106
        Me.Btn_Localiza_Tipo_Protecao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Protecao, "Localiza")
        Me.Btn_Localiza_Tipo_Protecao.UseVisualStyleBackColor = True
        '
        'Txt_Id_Tipo_Protecao
        '
        Me.Txt_Id_Tipo_Protecao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Protecao.Location = New System.Drawing.Point(162, 235)
        Me.Txt_Id_Tipo_Protecao.MaxLength = 20
        Me.Txt_Id_Tipo_Protecao.Name = "Txt_Id_Tipo_Protecao"
        Me.Txt_Id_Tipo_Protecao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Protecao.TabIndex = 105
        Me.Txt_Id_Tipo_Protecao.Text = "0"
        Me.Txt_Id_Tipo_Protecao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frm_Montar_Atributos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1179, 584)
        Me.Controls.Add(Me.Btn_Reg_Ult_Tipo_Protecao)
        Me.Controls.Add(Me.Btn_Reg_Pri_Tipo_Protecao)
        Me.Controls.Add(Me.Btn_Reg_Prox_Tipo_Protecao)
        Me.Controls.Add(Me.Btn_Reg_Ant_Tipo_Protecao)
        Me.Controls.Add(Me.Btn_Cadastro_Tipo_Protecao)
        Me.Controls.Add(Me.Txt_Sg_Tipo_Protecao)
        Me.Controls.Add(Me.Lbl_Tipo_Protecao)
        Me.Controls.Add(Me.Txt_Ds_Tipo_Protecao)
        Me.Controls.Add(Me.Btn_Localiza_Tipo_Protecao)
        Me.Controls.Add(Me.Txt_Id_Tipo_Protecao)
        Me.Controls.Add(Me.Btn_Reg_Ult_Material_Almox)
        Me.Controls.Add(Me.Btn_Reg_Pri_Material_Almox)
        Me.Controls.Add(Me.Btn_Reg_Prox_Material_Almox)
        Me.Controls.Add(Me.Btn_Reg_Ant_Material_Almox)
        Me.Controls.Add(Me.Lbl_Material_Almox)
        Me.Controls.Add(Me.Txt_Ds_Material_Almox)
        Me.Controls.Add(Me.Btn_Localiza_Material_Almox)
        Me.Controls.Add(Me.Txt_Id_Material_Almox)
        Me.Controls.Add(Me.Btn_Reg_Ult_Un_Consumidor)
        Me.Controls.Add(Me.Txt_Id_Un_Consumidor)
        Me.Controls.Add(Me.Lbl_Un_Consumidor)
        Me.Controls.Add(Me.Txt_Ds_Un_Consumidor)
        Me.Controls.Add(Me.Btn_Reg_Pri_Un_Consumidor)
        Me.Controls.Add(Me.Btn_Reg_Prox_Un_Consumidor)
        Me.Controls.Add(Me.Btn_Reg_Ant_Un_Consumidor)
        Me.Controls.Add(Me.Btn_Cadastro_Un_Consumidor)
        Me.Controls.Add(Me.Btn_Localiza_Un_Consumidor)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.tclDados_Condutor)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.dwg_Formularios)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Btn_Reg_Ult_)
        Me.Controls.Add(Me.Btn_Reg_Pri_)
        Me.Controls.Add(Me.Btn_Reg_Prox_)
        Me.Controls.Add(Me.Btn_Reg_Ant_)
        Me.Controls.Add(Me.Btn_Cadastro_)
        Me.Controls.Add(Me.Txt_Sg_)
        Me.Controls.Add(Me.Lbl_)
        Me.Controls.Add(Me.Txt_Ds_)
        Me.Controls.Add(Me.Btn_Localiza_)
        Me.Controls.Add(Me.Txt_Id_)
        Me.Controls.Add(Me.ToolStrip3)
        Me.Name = "frm_Montar_Atributos"
        Me.Text = "frm_Montar_Atributos"
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.dwg_Formularios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tclDados_Condutor.ResumeLayout(False)
        Me.tclDados_Condutor_tpgMaterial.ResumeLayout(False)
        Me.tclDados_Condutor_tpgMaterial.PerformLayout()
        Me.tclDados_Condutor_tpgIsolacao.ResumeLayout(False)
        Me.tclDados_Condutor_tpgIsolacao.PerformLayout()
        Me.tclDados_Condutor_tpgBitola.ResumeLayout(False)
        Me.tclDados_Condutor_tpgBitola.PerformLayout()
        Me.tclDados_Condutor_tpgOutros.ResumeLayout(False)
        Me.tclDados_Condutor_tpgOutros.PerformLayout()
        Me.gbx_Dados_Corrente.ResumeLayout(False)
        Me.gbx_Dados_Corrente.PerformLayout()
        Me.gbx_Dados_R1_X1_Positiva.ResumeLayout(False)
        Me.gbx_Dados_R1_X1_Positiva.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
