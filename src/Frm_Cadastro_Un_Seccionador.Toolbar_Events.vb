Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Query
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Clas_Forms

Partial Public Class Frm_Cadastro_Un_Seccionador
    Inherits System.Windows.Forms.Form

#Region "Configurar Botoes (Principal Form)"

    'Atalhos (Teclas de Controle)
    Private Sub Frm_Cadastro_Un_Seccionador_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        'Verifica e desativa a função para efetuar busca
        If e.Control = True Then

            'Para os botões de atalho do tip_novo, não será feito a busca
            Me.ibln_control_search = False

            ' Each Ctrl shortcut clears ibln_control_search while it runs and sets it back
            ' afterwards, so toolbar clicks triggered from here do not also start a field search.
            Select Case e.KeyCode
                Case Keys.A
                    'Atualizar
                    e.SuppressKeyPress = True
                    ' A shortcut fires only when its toolbar button is both enabled and visible,
                    ' so the keyboard follows the same rules as the toolbar.
                    If Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()
                Case Keys.N
                    'Novo
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    'Salvar
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    'Excluir
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    'Localizar
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    'Imprimir
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                ' Ctrl+B only swallows the key press; no toolbar action is fired.
                Case Keys.B
                    'Cancelar
                    e.SuppressKeyPress = True
                Case Keys.P
                    'Padrão
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F
                    'New Btn_Fechar (Alterar Grade)
                    e.SuppressKeyPress = True
                    ' With Fechar disabled, Ctrl+F works like New; once Fechar is enabled (while
                    ' editing or viewing a record), it closes the form instead.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        'Alterando ou consultando pode fechar o form se houver esse botão habilitado
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys have no action here, and their key press is not suppressed, so the
                ' focused control still receives it.
                Case Keys.C
                    'Find
                Case Keys.D
                    'Configure
                Case Keys.G
                    'Generator
                Case Keys.H
                    'Teste Pdf
                Case Keys.M
                    'Motido Font
                Case Keys.O
                    'Edit
            End Select

            'Ativa a função para efetuar busca
            Me.ibln_control_search = True

        Else

            ' Only unmodified keys are handled here; Alt or Shift combinations fall through to the
            ' focused control.
            If e.Alt = False And e.Shift = False Then

                'Para os botões de atalho do tip_novo, não será feito a busca
                Me.ibln_control_search = False

                Select Case e.KeyCode
                    Case Keys.F2
                        'Novo
                        e.SuppressKeyPress = True
                        ' F-key actions use the same enabled-and-visible check as the Ctrl
                        ' shortcuts.
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        'Localizar
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5
                        'Atualizar
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()
                    Case Keys.F6
                        'Salvar
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7
                        'Imprimir
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8
                        'Excluir
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10
                        'Padrão
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11
                        'Capturar Fonte
                        e.SuppressKeyPress = True
                        ' F11 and F12 go straight to Execute_Capture with the matching button
                        ' instead of clicking it, but only while that button is enabled and
                        ' visible.
                        If Btn_No_Fonte.Enabled = True And Btn_No_Fonte.Visible = True Then Me.Execute_Capture(Btn_No_Fonte)
                    Case Keys.F12
                        'Capturar Tela
                        e.SuppressKeyPress = True
                        If Btn_No_Desenho.Enabled = True And Btn_No_Desenho.Visible = True Then Me.Execute_Capture(Btn_No_Desenho)
                    Case Keys.Escape
                        'New Btn_Fechar (Alterar Grade)
                        e.SuppressKeyPress = True
                        ' Escape follows the same rule as Ctrl+F: it acts as New while Fechar is
                        ' disabled, and closes the form otherwise.
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            'Alterando ou consultando pode fechar o form se houver esse botão habilitado
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The search flag is set back before moving on, so leaving a field with Enter
                    ' can still start its lookup.
                    Case Keys.Enter
                        'Ativa a função para efetuar busca
                        Me.ibln_control_search = True

                        'Força para pular proxima coluna...
                        e.SuppressKeyPress = True
                        ' Enter moves to the next tab stop, including nested controls. Wrap is
                        ' off, so on the last control the focus stays where it is.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                        'Localizar
                    Case Keys.F9
                        'Menu Iniciar(Windows) Localizar
                End Select

                'Ativa a função para efetuar busca
                Me.ibln_control_search = True

            End If

        End If

    End Sub

    'Fechar
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        ' Closing is the only action here; any closing checks run in the form's own close
        ' handling.
        Me.Close()
    End Sub

    'Novo
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'Programar Nova Chave Estrangeira Sempre que Existir Uma Chave Estrangeira MD (Group Obrigatório): Atualiza o Cabeçalho (Table Master e Table Owner)
        Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The button text is read after Rule_Button_Registration_Default has run, so that call
        ' must stay first. Case and the "&" mnemonic marker are ignored in the comparison.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then

            'Chama a configuração padrão para um novo registro, passando as chaves estrangeiras caso exista herança para configuração padrão
            Me.ibln_ctrl_new = True

            'Initialize Value Default
            Call Initialize_Value_Default()

            'Colocar o foco em algum campo se estiver habilitado
            If Me.Txt_Instalacao.Enabled = True Then Me.Txt_Instalacao.Focus()
        Else

            'Colocar o foco em algum campo se estiver habilitado
            If Me.Txt_Id.Enabled = True Then Me.Txt_Id.Focus()
        End If

    End Sub

    'Salvar
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        ' -1 means Save was never reached. Only 1 (saved) and 2 (inactive record) are handled
        ' below.
        Dim lint_res_query As Integer = -1
        ' A non-numeric or empty Id becomes 0, which is passed to Save as the key.
        Dim ldec_id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))

        'Testando Região(Ponto Notável) É Ponto Notável(Região) Sua Recíproca
        If IsValid_Region_Notable_Point(Txt_Id_Regiao, Txt_Id_Ponto_Notavel_1) = False Then
            'Código num atende a regra
            MessageBox.Show(Message_Region_Notable_Point, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

        ElseIf IsValid_Feeder_Substation(Txt_Id_Alimentador, Txt_Id_Subestacao) = False Then
            'Código não atende a regra
            MessageBox.Show(Message_Feeder_Substation, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

        ElseIf IsValid_Type_Connection_Phase_Primary_Line_Primary(Txt_Sg_Tipo_Fase_Conexao, Txt_Id_Ponto_Notavel_1, Txt_Id_Tipo_Grupo_Tensao) = False Then
            'Código não atende a regra
            MessageBox.Show(Message_Type_Connection_Phase_Primary_Line_Primary, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            'Só salva se passar por alguma rotina antes (exe: regras)
            If ldec_id = 0 Or ldec_id > 0 Then

                'Salvar de acordo com a chave (id_table)
                lint_res_query = Mod_Query.Save(Me, Me.istr_table_name, ldec_id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

                'Descarrega os dados do registro
                If lint_res_query = 1 Then

                    'Desabilitar botão save
                    Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                    'Atualiza os valores no botão correspondente principal ao form chamado
                    'Chamado Form Interface
                    If Not Me.Owner Is Nothing Then

                        'Equipamento e Objeto no PAT
                        If Me.Owner.Name = GetType(Frm_Cadastro_Eq_Seccionador).Name Then
                            'Atualizar Chave Primaria Outro Form
                            Call Set_Value_Field_Id(Me.Owner, "Txt_Id_Un_Seccionador", CDbl(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)))
                            'Atualizar Dados Outro Form
                            Call Set_Value_Field_Value_String(Me.Owner, "Txt_In_Un_Seccionador", Txt_Instalacao.Text)
                            ' Owner fields are found by control name strings, so these names must
                            ' match the controls on Frm_Cadastro_Eq_Seccionador exactly.
                            Call Set_Value_Field_Value_String(Me.Owner, "Txt_Ds_Un_Seccionador", Txt_Descricao.Text)
                            'Atualizar Chave Estrangeira Outro Form
                            Call Set_Value_Field_Id(Me.Owner, "Txt_Id_Regiao", CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text) = True, Txt_Id_Regiao.Text, 0)))
                            'Atualizar Dados Chave Estrangeira
                            Call Set_Value_Field_Value_String(Me.Owner, "Txt_Sg_Regiao", Txt_Sg_Regiao.Text)
                            ' Each foreign key is sent to the owner as an Id, with its code and
                            ' description sent as text; a non-numeric Id is sent as 0.
                            Call Set_Value_Field_Value_String(Me.Owner, "Txt_Ds_Regiao", Txt_Ds_Regiao.Text)
                            'Atualizar Chave Estrangeira
                            Call Set_Value_Field_Id(Me.Owner, "Txt_Id_Distribuidora", CDbl(IIf(IsNumeric(Txt_Id_Distribuidora.Text) = True, Txt_Id_Distribuidora.Text, 0)))
                            'Atualizar Dados Chave Estrangeira
                            Call Set_Value_Field_Value_String(Me.Owner, "Txt_Sg_Distribuidora", Txt_Sg_Distribuidora.Text)
                            Call Set_Value_Field_Value_String(Me.Owner, "Txt_Ds_Distribuidora", Txt_Ds_Distribuidora.Text)
                            'Atualizar Chave Estrangeira
                            Call Set_Value_Field_Id(Me.Owner, "Txt_Id_Conjunto_Eletrico", CDbl(IIf(IsNumeric(Txt_Id_Conjunto_Eletrico.Text) = True, Txt_Id_Conjunto_Eletrico.Text, 0)))
                            'Atualizar Dados Chave Estrangeira
                            Call Set_Value_Field_Value_String(Me.Owner, "Txt_Sg_Conjunto_Eletrico", Txt_Sg_Conjunto_Eletrico.Text)
                            Call Set_Value_Field_Value_String(Me.Owner, "Txt_Ds_Conjunto_Eletrico", Txt_Ds_Conjunto_Eletrico.Text)
                            'Atualizar Chave Estrangeira
                            Call Set_Value_Field_Id(Me.Owner, "Txt_Id_Subestacao", CDbl(IIf(IsNumeric(Txt_Id_Subestacao.Text) = True, Txt_Id_Subestacao.Text, 0)))
                            'Atualizar Dados Chave Estrangeira
                            Call Set_Value_Field_Value_String(Me.Owner, "Txt_Sg_Subestacao", Txt_Sg_Subestacao.Text)
                            Call Set_Value_Field_Value_String(Me.Owner, "Txt_Ds_Subestacao", Txt_Ds_Subestacao.Text)
                            'Atualizar Chave Estrangeira
                            Call Set_Value_Field_Id(Me.Owner, "Txt_Id_Alimentador", CDbl(IIf(IsNumeric(Txt_Id_Alimentador.Text) = True, Txt_Id_Alimentador.Text, 0)))
                            'Atualizar Dados Chave Estrangeira
                            Call Set_Value_Field_Value_String(Me.Owner, "Txt_Sg_Alimentador", Txt_Sg_Alimentador.Text)
                            Call Set_Value_Field_Value_String(Me.Owner, "Txt_Ds_Alimentador", Txt_Ds_Alimentador.Text)

                        End If

                    End If

                    'Indica que foi salvo o dado e efetuado uma mudança no form
                    Me.ibln_ctrl_new = False
                    ' After a successful save, the installation date can no longer be changed on
                    ' this form.
                    Me.Dtp_Dt_Instalacao.Enabled = False

                ElseIf lint_res_query = 2 Then
                    'Está inativo o código, deseja ativado novamente
                    If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?",
                               Default_MessageBox_System,
                               MessageBoxButtons.YesNo,
                               MessageBoxIcon.Question,
                               MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                        'Ativando o registro
                        If Mod_Query.Save_Reactivate({Me.istr_table_name}, ldec_id, "", "") = True Then

                            'Desabilitar botão save
                            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                        End If

                    End If
                Else
                    'Erro na query ou não salvou o registro
                End If
            Else
                'Será Implemenado Alguma Validação Neste Segmento???
            End If

            'Lop Back Dos Botões - Caso seja aberto Form Via Botão Principal
            If Not Me.Owner Is Nothing Then
                'Equipamento e Objeto no PAT
                If Me.Owner.Name = GetType(Frm_Cadastro_Eq_Seccionador).Name Then Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            End If

        End If
    End Sub

    'Excluir
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric Id is passed to Exclude as 0. The Excluir button is reset only when
        ' Exclude returns True.
        If Exclude(Me, Me.istr_table_name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)), "", "", True) = True Then
            'Desabilitar botão excluir
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    'Localizar
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
                                                                                                Tsp_Barra_Opcoes_Tsb_Primeiro.Click, _
                                                                                                Tsp_Barra_Opcoes_Tsb_Anterior.Click, _
                                                                                                Tsp_Barra_Opcoes_Tsb_Proximo.Click, _
                                                                                                Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        ' One handler serves five buttons and picks the action by checking whether the lower-cased
        ' control name contains a constant. The first matching branch wins, so the order of the
        ' checks matters.
        Dim lstr_name_obj As String = sender.Name.ToString.ToLower

        'Procurar Um Registro Baseado Na Chave Primária E (Opcionalmente) Sua Chave Estrangeira
        If lstr_name_obj.Contains(CO_Btn_Manager_Search) Then
            'Botão Manager Search
            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, Me.istr_table_name, Me.istr_criterion_owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf lstr_name_obj.Contains(CO_Btn_Manager_Next) Then

            'Botão Manager Next
            Call Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)), CO_Navigate_Next)

        ElseIf lstr_name_obj.Contains(CO_Btn_Manager_Previous) Then

            'Botão Manager Previous
            Call Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1)), CO_Navigate_Previous)

        ElseIf lstr_name_obj.Contains(CO_Btn_Manager_First) Then

            'Botão Manager First
            Call Localizar(0, CO_Navigate_First)

        ElseIf lstr_name_obj.Contains(CO_Btn_Manager_Last) Then

            'Botão Manager Last
            Call Localizar(0, CO_Navigate_Last)

        End If

        lstr_name_obj = Nothing

    End Sub

    'Imprimir
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' The listing covers the whole table named by istr_table_name, not just the current
        ' record.
        Call Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, Me.istr_table_name)
    End Sub

    'Atualizar Informações
    Private Sub Tsp_Barra_Opcoes_Tsb_Atualizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Atualizar.Click

        ' Refresh needs a positive Id. The CDbl on the next line is only reached after IsNumeric
        ' has passed.
        If CDbl(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)) > 0 Then
            Call Localizar(CDbl(Txt_Id.Text), CO_Navigate_Broad)
        Else
            MessageBox.Show("Você precisa ter uma unidade seccionadora informada!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    'Definir o registro padrão
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' A default registry is set only for a numeric Id above zero; anything else is ignored
        ' without a message.
        If IsNumeric(Txt_Id.Text) = True Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Call Set_Default_Registry(Me.istr_table_name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    'Exibe as tabelas secundarias para consulta
    Private Sub Tsp_Barra_Opcoes_Tsb_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Eq_Seccionador.Click,
                                                                                                    Tsp_Barra_Opcoes_Tsb_Un_Consumidor.Click,
                                                                                                    Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.Click,
                                                                                                    Tsp_Barra_Opcoes_Tsb_Dependentes.Click

        ' One handler opens the four related lists; Call_Form_List receives sender and so knows
        ' which button was used.
        Dim lstr_call_form As New Call_Forms

        'Desabilita para não ocorrer um duplo clique
        sender.Enabled = False
        ' The button is disabled and pending messages are pumped, so repeated clicks already
        ' queued reach a disabled button and are dropped.
        Application.DoEvents()

        'Passa a Chave Primária Que O Form Pai Deseja Exibir
        With lstr_call_form
            ' Id and Id_Un_Disconnector both carry the current unit. When nothing numeric is
            ' loaded, both are 0.
            .Id = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))
            'ChIN/Origem Principal Fixa
            .Id_Un_Disconnector = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))
            .In_Un_Disconnector = Txt_Instalacao.Text
            .Ds_Un_Disconnector = Txt_Descricao.Text
            'Carrega a Chave primária do projeto caso haja
            .Id_Project = icls_Parameters_Forms.Id_Project
            ' Project texts that are Nothing are sent as empty strings, so the list form never
            ' receives Nothing for them.
            .Sg_Project = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Sg_Project) = True, icls_Parameters_Forms.Sg_Project, ""))
            .Ds_Project = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Ds_Project) = True, icls_Parameters_Forms.Ds_Project, ""))
            'Atualiza O Título dos Forms de acordo com a ação a ser tomada
            .Rule_Mov = CO_Rule_Mov_Eq_Install
            'Carrega a Chave primária do tipo projeto caso haja
            .Id_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Id_Tipo_Prj_Movto_Item
            ' The same Nothing-to-empty rule applies to the movement item type texts.
            .Sg_Tipo_Prj_Movto_Item = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item) = True, icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item, ""))
            .Ds_Tipo_Prj_Movto_Item = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item) = True, icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item, ""))
            'Zera o ID_Ordem
            .Id_Ordem = 0

            'Passa o Projeto PAT/Obra
            .Id_Pat = icls_Parameters_Forms.Id_Pat
            .Ds_Pat = CStr(IIf(Not IsNothing(icls_Parameters_Forms.Ds_Pat) = True, icls_Parameters_Forms.Ds_Pat, ""))
            ' When a PAT date is Nothing, the fixed literal is used instead. It reads the same in
            ' day-first and month-first cultures, so CDate gives the same result either way.
            .Dt_Pat_Start = CDate(IIf(Not IsNothing(icls_Parameters_Forms.Dt_Pat_Start) = True, icls_Parameters_Forms.Dt_Pat_Start, "01/01/1900"))
            .Dt_Pat_Finish = CDate(IIf(Not IsNothing(icls_Parameters_Forms.Dt_Pat_Finish) = True, icls_Parameters_Forms.Dt_Pat_Finish, "01/01/1900"))

        End With

        ' The button is enabled again as soon as this call returns.
        Call Call_Form_List(Me, sender, lstr_call_form)

        'Habilita novamente o botão
        sender.Enabled = True
        Application.DoEvents()

    End Sub

    'Abrir Form Fluxo Eq Mnt All
    Private Sub Tsp_Barra_Opcoes_Tsb_Flx_Uns_All_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Flx_Uns_All.Click

        Dim lstr_recive_call_new_form As New Call_Forms

        ' The flow form opens only for a positive Id; otherwise an information message is shown.
        If CDbl(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)) > 0 Then
            'Recebe a Chave primária (chave primária) Equipamento
            lstr_recive_call_new_form.Id_Un_Disconnector = CDbl(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))
            lstr_recive_call_new_form.In_Un_Disconnector = Txt_Instalacao.Text
            lstr_recive_call_new_form.Ds_Un_Disconnector = Txt_Descricao.Text

            Dim Frm_Flx_Uns_All As New Frm_Flx_Uns_All(lstr_recive_call_new_form)
            ' The flow form is shown modeless with this form as owner, so both stay usable.
            Frm_Flx_Uns_All.Show(Me)

        Else
            MessageBox.Show("Você precisa estar com alguma unidade seccionadora selecionada!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    'Barra de Situação (Label Auditoria)
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' A non-numeric Id is passed to Visualize_Audit as 0.
        Call Visualize_Audit(Me, Me.istr_table_name, CDbl(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)))
    End Sub

#End Region

#Region "Efetua Busca Dinâmica Nas Tabelas Secundárias Base Referente Ao Botões FK_Table Master"

    'Pesquisar Dado Table Estrangeira Branch For Sender Button Selected
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) _
        Handles Btn_Localiza_Alimentador.Click, _
                Btn_Localiza_Proprietario.Click, _
                Btn_Localiza_Regiao.Click, _
                Btn_Localiza_Subestacao.Click, _
                Btn_Localiza_Un_Transformador.Click, _
                Btn_Localiza_Tipo_Classe_Tensao.Click, _
                Btn_Localiza_Tipo_Meio_Isolante.Click, _
                Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Click, _
                Btn_Localiza_Tipo_Corrente.Click, _
                Btn_Localiza_Interrupcao_Assimetrica.Click, _
                Btn_Localiza_Tipo_Fase_Conexao.Click, _
                Btn_Localiza_Conjunto_Eletrico.Click, _
                Btn_Localiza_Tipo_Unidade.Click, _
                Btn_Localiza_Tipo_Posicao_Normal_Operacao.Click, _
                Btn_Localiza_Tipo_Posicao_Estado_Operacao.Click, _
                Btn_Localiza_Situacao_Un_Seccionador.Click, _
                Btn_Localiza_Tipo_Controle.Click, _
                Btn_Localiza_Tipo_Bypass.Click, _
                Btn_Localiza_Tipo_Grupo_Tensao.Click

        ' One handler serves every lookup button. The search criterion is built for the clicked
        ' button, and its Name tells Search_Sub_Table_Click which table and fields to use.
        Call Search_Sub_Table_Click(Me, sender, Get_Criterion_Un_Seccionador_Search_Sub_Tables(Me, sender), Integracao.BD_Falcon, sender.Name, True)
    End Sub

#End Region

End Class
