<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Importa_Dados
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado no Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btn_Converte_Logradouros = New System.Windows.Forms.Button()
        Me.btn_DePara_Proprietario = New System.Windows.Forms.Button()
        Me.btn_Converte_Ponto_Notavel = New System.Windows.Forms.Button()
        Me.btn_Converte_Condutores = New System.Windows.Forms.Button()
        Me.btn_Converte_Seccionador = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Ponto_Notavel = New System.Windows.Forms.Button()
        Me.btn_DePara_Estrutura_Esforco = New System.Windows.Forms.Button()
        Me.btn_DePara_Estrutura_Altura = New System.Windows.Forms.Button()
        Me.btn_DePara_Estrutura_Material = New System.Windows.Forms.Button()
        Me.btn_DePara_Estrutura_Tipo = New System.Windows.Forms.Button()
        Me.btn_DePara_Condutor_Bitola = New System.Windows.Forms.Button()
        Me.btn_DePara_Condutor_Material = New System.Windows.Forms.Button()
        Me.btn_DePara_Condutor_Isolacao = New System.Windows.Forms.Button()
        Me.btn_DePara_Condutor_Formacao = New System.Windows.Forms.Button()
        Me.btn_DePara_Condutor_Geometria = New System.Windows.Forms.Button()
        Me.gbx_Relacao_Tabelas = New System.Windows.Forms.GroupBox()
        Me.gbx_Outros = New System.Windows.Forms.GroupBox()
        Me.btn_DePara_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Corrente = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.gbx_Seccionador = New System.Windows.Forms.GroupBox()
        Me.btn_DePara_Tipo_Seccionador = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Local_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.gbx_Condutor = New System.Windows.Forms.GroupBox()
        Me.gbx_Ponto_Notavel = New System.Windows.Forms.GroupBox()
        Me.btn_Converte_Fabricante = New System.Windows.Forms.Button()
        Me.btn_Converte_Interrupcao_Assimetrica = New System.Windows.Forms.Button()
        Me.gbx_Importacao_Direta = New System.Windows.Forms.GroupBox()
        Me.gbx_Relacao_Tabelas.SuspendLayout()
        Me.gbx_Outros.SuspendLayout()
        Me.gbx_Seccionador.SuspendLayout()
        Me.gbx_Condutor.SuspendLayout()
        Me.gbx_Ponto_Notavel.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Converte_Logradouros
        '
        Me.btn_Converte_Logradouros.Location = New System.Drawing.Point(12, 12)
        Me.btn_Converte_Logradouros.Name = "btn_Converte_Logradouros"
        Me.btn_Converte_Logradouros.Size = New System.Drawing.Size(166, 23)
        Me.btn_Converte_Logradouros.TabIndex = 0
        Me.btn_Converte_Logradouros.Text = "1 - Logradouros"
        Me.btn_Converte_Logradouros.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Converte_Logradouros.UseVisualStyleBackColor = True
        '
        'btn_DePara_Proprietario
        '
        Me.btn_DePara_Proprietario.Location = New System.Drawing.Point(6, 22)
        Me.btn_DePara_Proprietario.Name = "btn_DePara_Proprietario"
        Me.btn_DePara_Proprietario.Size = New System.Drawing.Size(154, 23)
        Me.btn_DePara_Proprietario.TabIndex = 1
        Me.btn_DePara_Proprietario.Text = "1 - Proprietários"
        Me.btn_DePara_Proprietario.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Proprietario.UseVisualStyleBackColor = True
        '
        'btn_Converte_Ponto_Notavel
        '
        Me.btn_Converte_Ponto_Notavel.Location = New System.Drawing.Point(12, 70)
        Me.btn_Converte_Ponto_Notavel.Name = "btn_Converte_Ponto_Notavel"
        Me.btn_Converte_Ponto_Notavel.Size = New System.Drawing.Size(166, 23)
        Me.btn_Converte_Ponto_Notavel.TabIndex = 2
        Me.btn_Converte_Ponto_Notavel.Text = "3 - Ponto Notável"
        Me.btn_Converte_Ponto_Notavel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Converte_Ponto_Notavel.UseVisualStyleBackColor = True
        '
        'btn_Converte_Condutores
        '
        Me.btn_Converte_Condutores.Location = New System.Drawing.Point(12, 99)
        Me.btn_Converte_Condutores.Name = "btn_Converte_Condutores"
        Me.btn_Converte_Condutores.Size = New System.Drawing.Size(166, 23)
        Me.btn_Converte_Condutores.TabIndex = 3
        Me.btn_Converte_Condutores.Text = "4 - Condutores"
        Me.btn_Converte_Condutores.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Converte_Condutores.UseVisualStyleBackColor = True
        '
        'btn_Converte_Seccionador
        '
        Me.btn_Converte_Seccionador.Location = New System.Drawing.Point(12, 157)
        Me.btn_Converte_Seccionador.Name = "btn_Converte_Seccionador"
        Me.btn_Converte_Seccionador.Size = New System.Drawing.Size(166, 23)
        Me.btn_Converte_Seccionador.TabIndex = 4
        Me.btn_Converte_Seccionador.Text = "6 - Seccionador"
        Me.btn_Converte_Seccionador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Converte_Seccionador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Ponto_Notavel
        '
        Me.btn_DePara_Tipo_Ponto_Notavel.Location = New System.Drawing.Point(6, 138)
        Me.btn_DePara_Tipo_Ponto_Notavel.Name = "btn_DePara_Tipo_Ponto_Notavel"
        Me.btn_DePara_Tipo_Ponto_Notavel.Size = New System.Drawing.Size(129, 23)
        Me.btn_DePara_Tipo_Ponto_Notavel.TabIndex = 14
        Me.btn_DePara_Tipo_Ponto_Notavel.Text = "5 - Tipo P.N."
        Me.btn_DePara_Tipo_Ponto_Notavel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Ponto_Notavel.UseVisualStyleBackColor = True
        '
        'btn_DePara_Estrutura_Esforco
        '
        Me.btn_DePara_Estrutura_Esforco.Location = New System.Drawing.Point(6, 109)
        Me.btn_DePara_Estrutura_Esforco.Name = "btn_DePara_Estrutura_Esforco"
        Me.btn_DePara_Estrutura_Esforco.Size = New System.Drawing.Size(129, 23)
        Me.btn_DePara_Estrutura_Esforco.TabIndex = 13
        Me.btn_DePara_Estrutura_Esforco.Text = "4 - Estrutura Esforço"
        Me.btn_DePara_Estrutura_Esforco.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Estrutura_Esforco.UseVisualStyleBackColor = True
        '
        'btn_DePara_Estrutura_Altura
        '
        Me.btn_DePara_Estrutura_Altura.Location = New System.Drawing.Point(6, 80)
        Me.btn_DePara_Estrutura_Altura.Name = "btn_DePara_Estrutura_Altura"
        Me.btn_DePara_Estrutura_Altura.Size = New System.Drawing.Size(129, 23)
        Me.btn_DePara_Estrutura_Altura.TabIndex = 12
        Me.btn_DePara_Estrutura_Altura.Text = "3 - Estrutura Altura"
        Me.btn_DePara_Estrutura_Altura.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Estrutura_Altura.UseVisualStyleBackColor = True
        '
        'btn_DePara_Estrutura_Material
        '
        Me.btn_DePara_Estrutura_Material.Location = New System.Drawing.Point(6, 51)
        Me.btn_DePara_Estrutura_Material.Name = "btn_DePara_Estrutura_Material"
        Me.btn_DePara_Estrutura_Material.Size = New System.Drawing.Size(129, 23)
        Me.btn_DePara_Estrutura_Material.TabIndex = 11
        Me.btn_DePara_Estrutura_Material.Text = "2 - Estrutura Material"
        Me.btn_DePara_Estrutura_Material.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Estrutura_Material.UseVisualStyleBackColor = True
        '
        'btn_DePara_Estrutura_Tipo
        '
        Me.btn_DePara_Estrutura_Tipo.Location = New System.Drawing.Point(6, 22)
        Me.btn_DePara_Estrutura_Tipo.Name = "btn_DePara_Estrutura_Tipo"
        Me.btn_DePara_Estrutura_Tipo.Size = New System.Drawing.Size(129, 23)
        Me.btn_DePara_Estrutura_Tipo.TabIndex = 10
        Me.btn_DePara_Estrutura_Tipo.Text = "1 - Estrutura Tipo"
        Me.btn_DePara_Estrutura_Tipo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Estrutura_Tipo.UseVisualStyleBackColor = True
        '
        'btn_DePara_Condutor_Bitola
        '
        Me.btn_DePara_Condutor_Bitola.Location = New System.Drawing.Point(6, 138)
        Me.btn_DePara_Condutor_Bitola.Name = "btn_DePara_Condutor_Bitola"
        Me.btn_DePara_Condutor_Bitola.Size = New System.Drawing.Size(132, 23)
        Me.btn_DePara_Condutor_Bitola.TabIndex = 19
        Me.btn_DePara_Condutor_Bitola.Text = "5 - Bitola"
        Me.btn_DePara_Condutor_Bitola.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Condutor_Bitola.UseVisualStyleBackColor = True
        '
        'btn_DePara_Condutor_Material
        '
        Me.btn_DePara_Condutor_Material.Location = New System.Drawing.Point(6, 109)
        Me.btn_DePara_Condutor_Material.Name = "btn_DePara_Condutor_Material"
        Me.btn_DePara_Condutor_Material.Size = New System.Drawing.Size(132, 23)
        Me.btn_DePara_Condutor_Material.TabIndex = 18
        Me.btn_DePara_Condutor_Material.Text = "4 - Material"
        Me.btn_DePara_Condutor_Material.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Condutor_Material.UseVisualStyleBackColor = True
        '
        'btn_DePara_Condutor_Isolacao
        '
        Me.btn_DePara_Condutor_Isolacao.Location = New System.Drawing.Point(6, 80)
        Me.btn_DePara_Condutor_Isolacao.Name = "btn_DePara_Condutor_Isolacao"
        Me.btn_DePara_Condutor_Isolacao.Size = New System.Drawing.Size(132, 23)
        Me.btn_DePara_Condutor_Isolacao.TabIndex = 17
        Me.btn_DePara_Condutor_Isolacao.Text = "3 - Isolação"
        Me.btn_DePara_Condutor_Isolacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Condutor_Isolacao.UseVisualStyleBackColor = True
        '
        'btn_DePara_Condutor_Formacao
        '
        Me.btn_DePara_Condutor_Formacao.Location = New System.Drawing.Point(6, 51)
        Me.btn_DePara_Condutor_Formacao.Name = "btn_DePara_Condutor_Formacao"
        Me.btn_DePara_Condutor_Formacao.Size = New System.Drawing.Size(132, 23)
        Me.btn_DePara_Condutor_Formacao.TabIndex = 16
        Me.btn_DePara_Condutor_Formacao.Text = "2 - Formação"
        Me.btn_DePara_Condutor_Formacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Condutor_Formacao.UseVisualStyleBackColor = True
        '
        'btn_DePara_Condutor_Geometria
        '
        Me.btn_DePara_Condutor_Geometria.Location = New System.Drawing.Point(6, 22)
        Me.btn_DePara_Condutor_Geometria.Name = "btn_DePara_Condutor_Geometria"
        Me.btn_DePara_Condutor_Geometria.Size = New System.Drawing.Size(132, 23)
        Me.btn_DePara_Condutor_Geometria.TabIndex = 15
        Me.btn_DePara_Condutor_Geometria.Text = "1 - Geometria"
        Me.btn_DePara_Condutor_Geometria.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Condutor_Geometria.UseVisualStyleBackColor = True
        '
        'gbx_Relacao_Tabelas
        '
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.gbx_Outros)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.gbx_Seccionador)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.gbx_Condutor)
        Me.gbx_Relacao_Tabelas.Controls.Add(Me.gbx_Ponto_Notavel)
        Me.gbx_Relacao_Tabelas.Location = New System.Drawing.Point(384, 12)
        Me.gbx_Relacao_Tabelas.Name = "gbx_Relacao_Tabelas"
        Me.gbx_Relacao_Tabelas.Size = New System.Drawing.Size(693, 224)
        Me.gbx_Relacao_Tabelas.TabIndex = 20
        Me.gbx_Relacao_Tabelas.TabStop = False
        Me.gbx_Relacao_Tabelas.Text = "Relaciona as tabelas (DE>>PARA)"
        '
        'gbx_Outros
        '
        Me.gbx_Outros.Controls.Add(Me.btn_DePara_Tipo_Fase_Conexao)
        Me.gbx_Outros.Controls.Add(Me.btn_DePara_Proprietario)
        Me.gbx_Outros.Controls.Add(Me.btn_DePara_Tipo_Corrente)
        Me.gbx_Outros.Controls.Add(Me.btn_DePara_Tipo_Unidade)
        Me.gbx_Outros.Controls.Add(Me.btn_DePara_Tipo_Classe_Tensao)
        Me.gbx_Outros.Location = New System.Drawing.Point(6, 22)
        Me.gbx_Outros.Name = "gbx_Outros"
        Me.gbx_Outros.Size = New System.Drawing.Size(176, 171)
        Me.gbx_Outros.TabIndex = 3
        Me.gbx_Outros.TabStop = False
        Me.gbx_Outros.Text = "1 - Outros"
        '
        'btn_DePara_Tipo_Fase_Conexao
        '
        Me.btn_DePara_Tipo_Fase_Conexao.Location = New System.Drawing.Point(6, 138)
        Me.btn_DePara_Tipo_Fase_Conexao.Name = "btn_DePara_Tipo_Fase_Conexao"
        Me.btn_DePara_Tipo_Fase_Conexao.Size = New System.Drawing.Size(154, 23)
        Me.btn_DePara_Tipo_Fase_Conexao.TabIndex = 26
        Me.btn_DePara_Tipo_Fase_Conexao.Text = "5 - Tipo Fase Conexão"
        Me.btn_DePara_Tipo_Fase_Conexao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Corrente
        '
        Me.btn_DePara_Tipo_Corrente.Location = New System.Drawing.Point(6, 109)
        Me.btn_DePara_Tipo_Corrente.Name = "btn_DePara_Tipo_Corrente"
        Me.btn_DePara_Tipo_Corrente.Size = New System.Drawing.Size(154, 23)
        Me.btn_DePara_Tipo_Corrente.TabIndex = 25
        Me.btn_DePara_Tipo_Corrente.Text = "4 - Tipo Corrente"
        Me.btn_DePara_Tipo_Corrente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Corrente.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Unidade
        '
        Me.btn_DePara_Tipo_Unidade.Location = New System.Drawing.Point(6, 51)
        Me.btn_DePara_Tipo_Unidade.Name = "btn_DePara_Tipo_Unidade"
        Me.btn_DePara_Tipo_Unidade.Size = New System.Drawing.Size(154, 23)
        Me.btn_DePara_Tipo_Unidade.TabIndex = 23
        Me.btn_DePara_Tipo_Unidade.Text = "2 - Tipo Unidade"
        Me.btn_DePara_Tipo_Unidade.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Unidade.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Classe_Tensao
        '
        Me.btn_DePara_Tipo_Classe_Tensao.Location = New System.Drawing.Point(6, 80)
        Me.btn_DePara_Tipo_Classe_Tensao.Name = "btn_DePara_Tipo_Classe_Tensao"
        Me.btn_DePara_Tipo_Classe_Tensao.Size = New System.Drawing.Size(154, 23)
        Me.btn_DePara_Tipo_Classe_Tensao.TabIndex = 24
        Me.btn_DePara_Tipo_Classe_Tensao.Text = "3 - Tipo Classe Tensão"
        Me.btn_DePara_Tipo_Classe_Tensao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'gbx_Seccionador
        '
        Me.gbx_Seccionador.Controls.Add(Me.btn_DePara_Tipo_Seccionador)
        Me.gbx_Seccionador.Controls.Add(Me.btn_DePara_Tipo_Eq_Seccionador)
        Me.gbx_Seccionador.Controls.Add(Me.btn_DePara_Tipo_Local_Eq_Seccionador)
        Me.gbx_Seccionador.Controls.Add(Me.btn_DePara_Tipo_Meio_Isolante)
        Me.gbx_Seccionador.Controls.Add(Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel)
        Me.gbx_Seccionador.Location = New System.Drawing.Point(363, 22)
        Me.gbx_Seccionador.Name = "gbx_Seccionador"
        Me.gbx_Seccionador.Size = New System.Drawing.Size(170, 171)
        Me.gbx_Seccionador.TabIndex = 2
        Me.gbx_Seccionador.TabStop = False
        Me.gbx_Seccionador.Text = "3 - Seccionador"
        '
        'btn_DePara_Tipo_Seccionador
        '
        Me.btn_DePara_Tipo_Seccionador.Location = New System.Drawing.Point(8, 138)
        Me.btn_DePara_Tipo_Seccionador.Name = "btn_DePara_Tipo_Seccionador"
        Me.btn_DePara_Tipo_Seccionador.Size = New System.Drawing.Size(154, 23)
        Me.btn_DePara_Tipo_Seccionador.TabIndex = 25
        Me.btn_DePara_Tipo_Seccionador.Text = "5 - Tipo Seccionador"
        Me.btn_DePara_Tipo_Seccionador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Seccionador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Eq_Seccionador
        '
        Me.btn_DePara_Tipo_Eq_Seccionador.Location = New System.Drawing.Point(8, 109)
        Me.btn_DePara_Tipo_Eq_Seccionador.Name = "btn_DePara_Tipo_Eq_Seccionador"
        Me.btn_DePara_Tipo_Eq_Seccionador.Size = New System.Drawing.Size(154, 23)
        Me.btn_DePara_Tipo_Eq_Seccionador.TabIndex = 24
        Me.btn_DePara_Tipo_Eq_Seccionador.Text = "4 - Tipo Equipamento"
        Me.btn_DePara_Tipo_Eq_Seccionador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Eq_Seccionador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Local_Eq_Seccionador
        '
        Me.btn_DePara_Tipo_Local_Eq_Seccionador.Location = New System.Drawing.Point(6, 80)
        Me.btn_DePara_Tipo_Local_Eq_Seccionador.Name = "btn_DePara_Tipo_Local_Eq_Seccionador"
        Me.btn_DePara_Tipo_Local_Eq_Seccionador.Size = New System.Drawing.Size(154, 23)
        Me.btn_DePara_Tipo_Local_Eq_Seccionador.TabIndex = 23
        Me.btn_DePara_Tipo_Local_Eq_Seccionador.Text = "3 - Tipo Local"
        Me.btn_DePara_Tipo_Local_Eq_Seccionador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Local_Eq_Seccionador.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Meio_Isolante
        '
        Me.btn_DePara_Tipo_Meio_Isolante.Location = New System.Drawing.Point(6, 51)
        Me.btn_DePara_Tipo_Meio_Isolante.Name = "btn_DePara_Tipo_Meio_Isolante"
        Me.btn_DePara_Tipo_Meio_Isolante.Size = New System.Drawing.Size(154, 23)
        Me.btn_DePara_Tipo_Meio_Isolante.TabIndex = 22
        Me.btn_DePara_Tipo_Meio_Isolante.Text = "2 - Tipo Meio Isolante"
        Me.btn_DePara_Tipo_Meio_Isolante.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Meio_Isolante.UseVisualStyleBackColor = True
        '
        'btn_DePara_Tipo_Capacidade_Elo_Fusivel
        '
        Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel.Location = New System.Drawing.Point(6, 22)
        Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel.Name = "btn_DePara_Tipo_Capacidade_Elo_Fusivel"
        Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel.Size = New System.Drawing.Size(154, 23)
        Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel.TabIndex = 21
        Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel.Text = "1 - Tipo Capacidade Elo Fusível"
        Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DePara_Tipo_Capacidade_Elo_Fusivel.UseVisualStyleBackColor = True
        '
        'gbx_Condutor
        '
        Me.gbx_Condutor.Controls.Add(Me.btn_DePara_Condutor_Geometria)
        Me.gbx_Condutor.Controls.Add(Me.btn_DePara_Condutor_Bitola)
        Me.gbx_Condutor.Controls.Add(Me.btn_DePara_Condutor_Formacao)
        Me.gbx_Condutor.Controls.Add(Me.btn_DePara_Condutor_Material)
        Me.gbx_Condutor.Controls.Add(Me.btn_DePara_Condutor_Isolacao)
        Me.gbx_Condutor.Location = New System.Drawing.Point(539, 22)
        Me.gbx_Condutor.Name = "gbx_Condutor"
        Me.gbx_Condutor.Size = New System.Drawing.Size(148, 169)
        Me.gbx_Condutor.TabIndex = 1
        Me.gbx_Condutor.TabStop = False
        Me.gbx_Condutor.Text = "4 - Condutor"
        '
        'gbx_Ponto_Notavel
        '
        Me.gbx_Ponto_Notavel.Controls.Add(Me.btn_DePara_Estrutura_Tipo)
        Me.gbx_Ponto_Notavel.Controls.Add(Me.btn_DePara_Estrutura_Material)
        Me.gbx_Ponto_Notavel.Controls.Add(Me.btn_DePara_Estrutura_Altura)
        Me.gbx_Ponto_Notavel.Controls.Add(Me.btn_DePara_Estrutura_Esforco)
        Me.gbx_Ponto_Notavel.Controls.Add(Me.btn_DePara_Tipo_Ponto_Notavel)
        Me.gbx_Ponto_Notavel.Location = New System.Drawing.Point(211, 22)
        Me.gbx_Ponto_Notavel.Name = "gbx_Ponto_Notavel"
        Me.gbx_Ponto_Notavel.Size = New System.Drawing.Size(146, 171)
        Me.gbx_Ponto_Notavel.TabIndex = 0
        Me.gbx_Ponto_Notavel.TabStop = False
        Me.gbx_Ponto_Notavel.Text = "2 - Ponto Notável"
        '
        'btn_Converte_Fabricante
        '
        Me.btn_Converte_Fabricante.Location = New System.Drawing.Point(12, 41)
        Me.btn_Converte_Fabricante.Name = "btn_Converte_Fabricante"
        Me.btn_Converte_Fabricante.Size = New System.Drawing.Size(166, 23)
        Me.btn_Converte_Fabricante.TabIndex = 21
        Me.btn_Converte_Fabricante.Text = "2 - Fabricante"
        Me.btn_Converte_Fabricante.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Converte_Fabricante.UseVisualStyleBackColor = True
        '
        'btn_Converte_Interrupcao_Assimetrica
        '
        Me.btn_Converte_Interrupcao_Assimetrica.Location = New System.Drawing.Point(12, 128)
        Me.btn_Converte_Interrupcao_Assimetrica.Name = "btn_Converte_Interrupcao_Assimetrica"
        Me.btn_Converte_Interrupcao_Assimetrica.Size = New System.Drawing.Size(166, 23)
        Me.btn_Converte_Interrupcao_Assimetrica.TabIndex = 22
        Me.btn_Converte_Interrupcao_Assimetrica.Text = "5 - Interrupção Assimétrica"
        Me.btn_Converte_Interrupcao_Assimetrica.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Converte_Interrupcao_Assimetrica.UseVisualStyleBackColor = True
        '
        'gbx_Importacao_Direta
        '
        Me.gbx_Importacao_Direta.Location = New System.Drawing.Point(354, 309)
        Me.gbx_Importacao_Direta.Name = "gbx_Importacao_Direta"
        Me.gbx_Importacao_Direta.Size = New System.Drawing.Size(211, 85)
        Me.gbx_Importacao_Direta.TabIndex = 23
        Me.gbx_Importacao_Direta.TabStop = False
        Me.gbx_Importacao_Direta.Text = "GroupBox1"
        '
        'frm_Importa_Dados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1169, 680)
        Me.Controls.Add(Me.gbx_Importacao_Direta)
        Me.Controls.Add(Me.btn_Converte_Interrupcao_Assimetrica)
        Me.Controls.Add(Me.btn_Converte_Fabricante)
        Me.Controls.Add(Me.gbx_Relacao_Tabelas)
        Me.Controls.Add(Me.btn_Converte_Seccionador)
        Me.Controls.Add(Me.btn_Converte_Condutores)
        Me.Controls.Add(Me.btn_Converte_Ponto_Notavel)
        Me.Controls.Add(Me.btn_Converte_Logradouros)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frm_Importa_Dados"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importa Dados"
        Me.gbx_Relacao_Tabelas.ResumeLayout(False)
        Me.gbx_Outros.ResumeLayout(False)
        Me.gbx_Seccionador.ResumeLayout(False)
        Me.gbx_Condutor.ResumeLayout(False)
        Me.gbx_Ponto_Notavel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_Importa_Cidade As System.Windows.Forms.Button
    Friend WithEvents btn_Importa_Bairro As System.Windows.Forms.Button
    Friend WithEvents btn_Importa_Rua As System.Windows.Forms.Button
    Friend WithEvents gbx_Tipo_Rua_U As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Tipo_Rua_U As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Carrega_Tipo_Rua_U As System.Windows.Forms.Button
    Friend WithEvents gbx_Tplogra As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Tplogra As System.Windows.Forms.DataGridView
    Friend WithEvents tc_Tabelas As System.Windows.Forms.TabControl
    Friend WithEvents tc_Tabelas_tpg_Enderecos As System.Windows.Forms.TabPage
    Friend WithEvents tc_Tabelas_tpg_Ponto_Notavel As System.Windows.Forms.TabPage
    Friend WithEvents gbx_Cv_TpLogra_U As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Cv_TpLogra_U As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Exclui_Cv_TpLogra_U As System.Windows.Forms.Button
    Friend WithEvents btn_Inclui_Cv_TpLogra_U As System.Windows.Forms.Button
    Friend WithEvents btn_Importa_Poste_Caracteristicas As System.Windows.Forms.Button
    Friend WithEvents gbx_Poste_Estrutura_Tipo_U As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Carrega_Poste_Estrutura_Tipo_U As System.Windows.Forms.Button
    Private WithEvents dwg_Poste_Estrutura_Tipo_U As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Poste_Estrutura_Tipo_Falcon As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Poste_Estrutura_Tipo_Falcon As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Cv_Estrutura_Tipo_U As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Cv_Estrutura_Tipo_U As System.Windows.Forms.DataGridView
    Friend WithEvents tc_Ponto_Notavel As System.Windows.Forms.TabControl
    Friend WithEvents tc_Ponto_Notavel_tpg_Estrutura_Tipo As System.Windows.Forms.TabPage
    Friend WithEvents tc_Ponto_Notavel_tpg_Estrutura_Material As System.Windows.Forms.TabPage
    Friend WithEvents tc_Ponto_Notavel_tpg_Estrutura_Altura As System.Windows.Forms.TabPage
    Friend WithEvents tc_Ponto_Notavel_tpg_Estrutura_Esforco As System.Windows.Forms.TabPage
    Friend WithEvents tc_Ponto_Notavel_tpg_Importa As System.Windows.Forms.TabPage
    Friend WithEvents btn_Exclui_Cv_Estrutura_Tipo_U As System.Windows.Forms.Button
    Friend WithEvents btn_Inclui_Cv_Estrutura_Tipo_U As System.Windows.Forms.Button
    Friend WithEvents gbx_Poste_Estrutura_Material_Falcon As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Poste_Estrutura_Material_Falcon As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Poste_Estrutura_Material_U As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Carrega_Poste_Estrutura_Material_U As System.Windows.Forms.Button
    Private WithEvents dwg_Poste_Estrutura_Material_U As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Exclui_Cv_Estrutura_Material_U As System.Windows.Forms.Button
    Friend WithEvents btn_Inclui_Cv_Estrutura_Material_U As System.Windows.Forms.Button
    Friend WithEvents gbx_Cv_Estrutura_Material_U As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Cv_Estrutura_Material_U As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Cv_Estrutura_Altura_U As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Cv_Estrutura_Altura_U As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Exclui_Cv_Estrutura_Altura_U As System.Windows.Forms.Button
    Friend WithEvents btn_Inclui_Cv_Estrutura_Altura_U As System.Windows.Forms.Button
    Friend WithEvents gbx_Poste_Estrutura_Altura_Falcon As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Poste_Estrutura_Altura_Falcon As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Poste_Estrutura_Altura_U As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Carrega_Poste_Estrutura_Altura_U As System.Windows.Forms.Button
    Private WithEvents dwg_Poste_Estrutura_Altura_U As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Cv_Estrutura_Esforco_U As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Cv_Estrutura_Esforco_U As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Exclui_Cv_Estrutura_Esforco_U As System.Windows.Forms.Button
    Friend WithEvents btn_Inclui_Cv_Estrutura_Esforco_U As System.Windows.Forms.Button
    Friend WithEvents gbx_Poste_Estrutura_Esforco_Falcon As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Poste_Estrutura_Esforco_Falcon As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Poste_Estrutura_Esforco_U As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Carrega_Poste_Estrutura_Esforco_U As System.Windows.Forms.Button
    Private WithEvents dwg_Poste_Estrutura_Esforco_U As System.Windows.Forms.DataGridView
    Friend WithEvents txt_Erro_Ponto_Notavel As System.Windows.Forms.TextBox
    Friend WithEvents btn_Importa_Poste_Ponto_Notavel As System.Windows.Forms.Button
    Friend WithEvents tc_Tabelas_tpg_Proprietario As System.Windows.Forms.TabPage
    Friend WithEvents gbx_Cv_Proprietario_U As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Cv_Proprietario_U As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Exclui_Cv_Proprietario_U As System.Windows.Forms.Button
    Friend WithEvents btn_Inclui_Cv_Proprietario_U As System.Windows.Forms.Button
    Friend WithEvents gbx_Proprietario_Falcon As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Proprietario_Falcon As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Proprietario_U As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Carrega_Proprietario_U As System.Windows.Forms.Button
    Private WithEvents dwg_Proprietario_U As System.Windows.Forms.DataGridView
    Friend WithEvents tc_Ponto_Notavel_tpg_Tipo_Ponto_Notavel As System.Windows.Forms.TabPage
    Friend WithEvents gbx_Cv_Tipo_Ponto_Notavel_U As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Cv_Tipo_Ponto_Notavel_U As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Exclui_Cv_Tipo_Ponto_Notavel_U As System.Windows.Forms.Button
    Friend WithEvents btn_Inclui_Cv_Tipo_Ponto_Notavel_U As System.Windows.Forms.Button
    Friend WithEvents gbx_Poste_Tipo_Ponto_Notavel_Falcon As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Poste_Tipo_Ponto_Notavel_Falcon As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Poste_Tipo_Ponto_Notavel_U As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Carrega_Tipo_Ponto_Notavel_U As System.Windows.Forms.Button
    Private WithEvents dwg_Poste_Tipo_Ponto_Notavel_U As System.Windows.Forms.DataGridView
    Friend WithEvents tc_Tabelas_tpg_Condutor As System.Windows.Forms.TabPage
    Friend WithEvents tc_Condutor As System.Windows.Forms.TabControl
    Friend WithEvents tc_Condutor_tpg_Geometria As System.Windows.Forms.TabPage
    Friend WithEvents tc_Condutor_tpg_Formacao As System.Windows.Forms.TabPage
    Friend WithEvents btn_Exclui_Cv_Condutor_Geometria_U As System.Windows.Forms.Button
    Friend WithEvents btn_Inclui_Cv_Condutor_Geometria_U As System.Windows.Forms.Button
    Friend WithEvents gbx_Condutor_Geometria_U As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Carrega_Condutor_Geometria_U As System.Windows.Forms.Button
    Private WithEvents dwg_Condutor_Geometria_U As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Cv_Condutor_Geometria_U As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Cv_Condutor_Geometria_U As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Condutor_Geometria_Falcon As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Condutor_Geometria_Falcon As System.Windows.Forms.DataGridView
    Friend WithEvents tc_Condutor_tpg_Isolacao As System.Windows.Forms.TabPage
    Friend WithEvents tc_Condutor_tpg_Material As System.Windows.Forms.TabPage
    Friend WithEvents tc_Condutor_tpg_Bitola As System.Windows.Forms.TabPage
    Friend WithEvents btn_Exclui_Cv_Condutor_Formacao_U As System.Windows.Forms.Button
    Friend WithEvents btn_Inclui_Cv_Condutor_Formacao_U As System.Windows.Forms.Button
    Friend WithEvents gbx_Condutor_Formacao_U As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Carrega_Condutor_Formacao_U As System.Windows.Forms.Button
    Private WithEvents dwg_Condutor_Formacao_U As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Cv_Condutor_Formacao_U As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Cv_Condutor_Formacao_U As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Condutor_Formacao_Falcon As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Condutor_Formacao_Falcon As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Exclui_Cv_Condutor_Isolacao_U As System.Windows.Forms.Button
    Friend WithEvents btn_Inclui_Cv_Condutor_Isolacao_U As System.Windows.Forms.Button
    Friend WithEvents gbx_Condutor_Isolacao_U As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Carrega_Condutor_Isolacao_U As System.Windows.Forms.Button
    Private WithEvents dwg_Condutor_Isolacao_U As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Cv_Condutor_Isolacao_U As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Cv_Condutor_Isolacao_U As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Condutor_Isolacao_Falcon As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Condutor_Isolacao_Falcon As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Exclui_Cv_Condutor_Material_U As System.Windows.Forms.Button
    Friend WithEvents btn_Inclui_Cv_Condutor_Material_U As System.Windows.Forms.Button
    Friend WithEvents gbx_Condutor_Material_U As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Carrega_Condutor_Material_U As System.Windows.Forms.Button
    Private WithEvents dwg_Condutor_Material_U As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Cv_Condutor_Material_U As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Cv_Condutor_Material_U As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Condutor_Material_Falcon As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Condutor_Material_Falcon As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Exclui_Cv_Condutor_Bitola_U As System.Windows.Forms.Button
    Friend WithEvents btn_Inclui_Cv_Condutor_Bitola_U As System.Windows.Forms.Button
    Friend WithEvents gbx_Condutor_Bitola_U As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Carrega_Condutor_Bitola_U As System.Windows.Forms.Button
    Private WithEvents dwg_Condutor_Bitola_U As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Cv_Condutor_Bitola_U As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Cv_Condutor_Bitola_U As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_Condutor_Bitola_Falcon As System.Windows.Forms.GroupBox
    Private WithEvents dwg_Condutor_Bitola_Falcon As System.Windows.Forms.DataGridView
    Friend WithEvents tc_Condutor_tpg_Importa As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btn_Importa_Condutor As System.Windows.Forms.Button
    Friend WithEvents btn_Converte_Logradouros As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Proprietario As System.Windows.Forms.Button
    Friend WithEvents btn_Converte_Ponto_Notavel As System.Windows.Forms.Button
    Friend WithEvents btn_Converte_Condutores As System.Windows.Forms.Button
    Friend WithEvents btn_Converte_Seccionador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Ponto_Notavel As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Estrutura_Esforco As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Estrutura_Altura As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Estrutura_Material As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Estrutura_Tipo As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Condutor_Bitola As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Condutor_Material As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Condutor_Isolacao As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Condutor_Formacao As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Condutor_Geometria As System.Windows.Forms.Button
    Friend WithEvents gbx_Relacao_Tabelas As System.Windows.Forms.GroupBox
    Friend WithEvents gbx_Condutor As System.Windows.Forms.GroupBox
    Friend WithEvents gbx_Ponto_Notavel As System.Windows.Forms.GroupBox
    Friend WithEvents btn_DePara_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.Button
    Friend WithEvents gbx_Outros As System.Windows.Forms.GroupBox
    Friend WithEvents gbx_Seccionador As System.Windows.Forms.GroupBox
    Friend WithEvents btn_DePara_Tipo_Meio_Isolante As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Corrente As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Local_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Seccionador As System.Windows.Forms.Button
    Friend WithEvents btn_Converte_Fabricante As System.Windows.Forms.Button
    Friend WithEvents btn_Converte_Interrupcao_Assimetrica As System.Windows.Forms.Button
    Friend WithEvents gbx_Importacao_Direta As System.Windows.Forms.GroupBox
End Class
