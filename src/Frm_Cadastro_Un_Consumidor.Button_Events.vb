' Click handlers for the consumer-unit registration form, where many buttons share one handler and
' each handler tells callers apart by the sender's Name. A name is matched by substring against
' constants, turned into a table name by Normalize_Table_Name_Special, or rewritten from one
' prefix to another to find a companion TextBox. The toolbar handlers search, navigate, print,
' refresh and open the audit view, all keyed by the form-level istr_Table_Name and the current
' Txt_Id. Sub-table buttons search, open a registration form through Call_Form with a Call_Forms
' parameter object, or navigate and then reload the fields that depend on the chosen record. The
' movement handlers build parameters from the screen and from the form-level
' icls_Parameters_Forms, then open the movement forms without blocking.
Imports Falcon_Dic.Clas_Forms
Imports System.Windows.Forms

Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Search_Setting
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Rel.mod_Impressao

Partial Public Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

    'Variáveis de iteração com o Banco de Dados, 

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As System.EventArgs) Handles _
        Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
        Tsp_Barra_Opcoes_Tsb_Primeiro.Click, _
        Tsp_Barra_Opcoes_Tsb_Anterior.Click, _
        Tsp_Barra_Opcoes_Tsb_Proximo.Click, _
        Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' Names are lowercased before matching, so a constant with uppercase letters would never
        ' match. The first branch whose constant appears in the name is the one that runs.
        With sender.Name.ToString.ToLower
            If .Contains(CO_Btn_Manager_Search) Then
                ' The generic search runs on the form's own table, and an absent owner criterion
                ' from the form parameters is passed as an empty string.
                Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, CStr(IIf(IsNothing(icls_Parameters_Forms.Criterion_Owner), "", icls_Parameters_Forms.Criterion_Owner)), "", Nothing, "", SS_Visible_Search, False, False, False, "")
            ElseIf .Contains(CO_Btn_Manager_Next) Then
                ' A blank or non-numeric id is sent as 0, so Next starts from 0 on an empty form.
                Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)

            ElseIf .Contains(CO_Btn_Manager_Previous) Then
                ' Previous falls back to 1 rather than 0. For example, an empty Txt_Id gives
                ' Localizar(1, CO_Navigate_Previous).
                Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)

            ElseIf .Contains(CO_Btn_Manager_First) Then
                ' First and Last ignore the current id and always pass 0.
                Localizar(0, CO_Navigate_First)

            ElseIf .Contains(CO_Btn_Manager_Last) Then
                Localizar(0, CO_Navigate_Last)

            End If
        End With
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As System.EventArgs) Handles _
        Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the registration listing for this form's table from the BD_Falcon connection,
        ' with an empty criterion.
        Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_Table_Name, "", False)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Atualizar_Click(sender As Object, e As System.EventArgs) Handles _
        Tsp_Barra_Opcoes_Tsb_Atualizar.Click
        ' Refresh runs only for a positive numeric id. The direct CDbl on the next line is reached
        ' only after this check has passed, so it cannot receive text such as "abc", which becomes
        ' 0 here and shows the message instead.
        If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) > 0 Then
            Localizar(CDbl(Txt_Id.Text), CO_Navigate_Broad)
        Else
            MessageBox.Show("Você precisa ter uma unidade consumidora informada!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit trail for the current record, with id 0
        ' when Txt_Id is not numeric.
        Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub

    ''' <summary>
    ''' Shared lookup handler for every sub-table search button; the button's name alone decides
    ''' which table is searched.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) _
        handles _
            Btn_Localiza_Tipo_Grupo_Tensao.Click _
            , Btn_Localiza_Tipo_Unidade_Consumidor.Click _
            , Btn_Localiza_Tipo_Classe.Click _
            , Btn_Localiza_Tipo_Classe_Sub.Click _
            , Btn_Localiza_Tipo_Grupo_Tarifario.Click _
            , Btn_Localiza_Situacao_Un_Consumidor.Click _
            , Btn_Localiza_Posicao_Un_Consumidor.Click _
            , Btn_Localiza_Alimentador.Click _
            , Btn_Localiza_Conjunto_Eletrico.Click _
            , Btn_Localiza_Subestacao.Click _
            , Btn_Localiza_Un_Transformador.Click _
            , Btn_Localiza_Tipo_Fase_Conexao.Click _
            , Btn_Localiza_Tipo_Tensao.Click _
            , Btn_Localiza_Regiao.Click _
            , Btn_Localiza_Cep_Uf.Click _
            , Btn_Localiza_Cep_Cidade.Click _
            , Btn_Localiza_Cep_Distrito.Click _
            , Btn_Localiza_Cep_Bairro.Click _
            , Btn_Localiza_Cep_Logradouro.Click _
            , Btn_Localiza_Tipo_Posto_Horario.Click _
            , Btn_Localiza_Tipo_Vip.Click _
            , Btn_Localiza_Ramal_Ligacao.Click _
            , Btn_Localiza_Un_Seccionador.Click _
            , Btn_Localiza_Tipo_Sistema_Atendimento.Click _
            , Btn_Localiza_Tipo_Padrao_Medicao.Click _
            , Btn_Localiza_Conjunto_Medicao.Click


        ' Address (CEP) tables take their filter from Get_Criterion_Query_Address, built from the
        ' button name. All other tables use the criterion specific to consumer units.
        If Valid_Table_Cep(Normalize_Table_Name_Special(sender.Name.ToString)) Then
            Search_Sub_Table_Click(Me, sender, Get_Criterion_Query_Address(Me, sender.Name), "", "", False)
        Else
            'Passa critério definido pela programador
            Search_Sub_Table_Click(Me, sender, Get_Criterion_Un_Consumidor_Search_Sub_Tables(Me, sender), "", "", False)
        End If

    End Sub


    ''' <summary>
    ''' Registration button for the service drop. It works like the generic registration handler
    ''' below, but it also passes Id_Saida_Almox and checks a new drop before the child form opens.
    ''' </summary>
    Private Sub Btn_Cadastro_Ramal_Ligacao_Click(sender As Object, e As EventArgs) Handles _
        Btn_Cadastro_Ramal_Ligacao.Click
        Dim lcls_Parameters_Forms As Call_Forms
        lcls_Parameters_Forms = New Call_Forms
        Dim lxtb_Control_Id As TextBox = Nothing
        Dim lstr_Coordenate_xy As String = String.Empty
        Dim lstr_Coordenate() As String = Nothing
        ' Starts True, so the child form opens unless a check below turns it off.
        Dim lstr_confirm As Boolean = True

        ' Quando todos os controles relacionados forem carregados, passa
        ' para cada controle
        For Each lctls_controls_sub_Table As TextBox In Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)
            'Verifica se o controle atual é o text box id de cada sub tabela
            If TypeOf lctls_controls_sub_Table Is TextBox Then
                ' The id box is found by swapping the registration prefix for the id prefix in the
                ' button name, and the last match found is the one kept. A matching box must
                ' exist, because its Text is read after the loop.
                lxtb_Control_Id = lctls_controls_sub_Table
            End If
            ' A coordinate box that is blank or not numeric is sent as 0. The result is
            ' "F_Nox^F_Noy^D_Nox^D_Noy" in the current culture's number format, so 10.5, 20, 11,
            ' 21 splits into {"10.5","20","11","21"}. The receiving form relies on that order.
            lstr_Coordenate_xy = CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) & "^" & CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) & "^" & CDbl(IIf(IsNumeric(Txt_D_Nox.Text), Txt_D_Nox.Text, 0)) & "^" & CDbl(IIf(IsNumeric(Txt_D_Noy.Text), Txt_D_Noy.Text, 0))
            ' The coordinates do not depend on the loop variable and are only built inside it. If
            ' no id box is found, lstr_Coordenate stays Nothing.
            lstr_Coordenate = Split(lstr_Coordenate_xy, "^")
        Next

        With lcls_Parameters_Forms
            ' Id of the currently linked record, or 0 when its box is blank, which the child form
            ' receives as "no record yet".
            .Id = CDbl(IIf(IsNumeric(lxtb_Control_Id.Text), lxtb_Control_Id.Text, 0))
            ' The owner criterion comes from the same function the sub-table searches use, so the
            ' child form is filtered the same way.
            .Criterion_Owner = Get_Criterion_Un_Consumidor_Search_Sub_Tables(Me, sender)
            .Coodernada_xy = lstr_Coordenate
            .Dt_Conection = Dtp_Dt_Ligacao.Value
            ' Passed straight through from the parameters this form was opened with.
            .Id_Saida_Almox = icls_Parameters_Forms.Id_Saida_Almox
            ' Backticks are stripped from the table constant and both sides are lowercased, so the
            ' quoted table name can match the plain button name.
            If sender.Name.ToString.ToLower.Contains(CO_Table_Ramal_Ligacao.Replace("`", "").ToLower) Then
                ' Checks apply only to a new drop (id 0). An existing drop opens without
                ' validation.
                If CDbl(IIf(IsNumeric(lxtb_Control_Id.Text), lxtb_Control_Id.Text, 0)) = 0 Then
                    If Valid_Rules(True, True) Then
                        ' Distances outside 0.01–500 ask for confirmation, and a blank or
                        ' non-numeric distance counts as 0. For example, 0 or 600 prompts the
                        ' user, while 250 does not.
                        If CDbl(IIf(IsNumeric(Txt_Distancia.Text), Txt_Distancia.Text, 0)) < 0.01 Or CDbl(IIf(IsNumeric(Txt_Distancia.Text), Txt_Distancia.Text, 0)) > 500 Then
                            ' Button2 (No) is the default, so pressing Enter cancels the
                            ' registration. Only Yes keeps lstr_confirm True.
                            lstr_confirm = CBool(MessageBox.Show("A distância entre o ponto notável e o ponto de medição estão com problema!" & vbNewLine & _
                                    "Deseja continuar mesmo assim?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes)
                        End If
                    Else
                        lstr_confirm = False
                    End If
                End If
            End If
        End With

        If lstr_confirm Then
            ' The button itself goes along with the parameters, so Call_Form can tell which
            ' registration was requested.
            Call_Form(Me, sender, lcls_Parameters_Forms)
        End If
    End Sub

    ''' <summary>
    ''' Generic registration handler for the sub-tables. It collects the same id, criterion,
    ''' coordinates and connection date as the service-drop version but runs no checks.
    ''' </summary>
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles _
        Btn_Cadastro_Tipo_Grupo_Tensao.Click _
        , Btn_Cadastro_Tipo_Unidade_Consumidor.Click _
        , Btn_Cadastro_Tipo_Classe.Click _
        , Btn_Cadastro_Tipo_Classe_Sub.Click _
        , Btn_Cadastro_Tipo_Grupo_Tarifario.Click _
        , Btn_Cadastro_Situacao_Un_Consumidor.Click _
        , Btn_Cadastro_Posicao_Un_Consumidor.Click _
        , Btn_Cadastro_Alimentador.Click _
        , Btn_Cadastro_Conjunto_Eletrico.Click _
        , Btn_Cadastro_Subestacao.Click _
        , Btn_Cadastro_Un_Transformador.Click _
        , Btn_Cadastro_Tipo_Fase_Conexao.Click _
        , Btn_Cadastro_Tipo_Tensao.Click _
        , Btn_Cadastro_Regiao.Click _
        , Btn_Cadastro_Cep_Uf.Click _
        , Btn_Cadastro_Cep_Cidade.Click _
        , Btn_Cadastro_Cep_Distrito.Click _
        , Btn_Cadastro_Cep_Bairro.Click _
        , Btn_Cadastro_Cep_Logradouro.Click _
        , Btn_Cadastro_Tipo_Posto_Horario.Click _
        , Btn_Cadastro_Tipo_Vip.Click _
        , Btn_Cadastro_Un_Seccionador.Click _
        , Btn_Cadastro_Tipo_Sistema_Atendimento.Click _
        , Btn_Cadastro_Tipo_Padrao_Medicao.Click _
        , Btn_Cadastro_Eq_Medidor.Click _
        , Btn_Cadastro_Conjunto_Medicao.Click

        Dim lcls_Parameters_Forms As Call_Forms
        lcls_Parameters_Forms = New Call_Forms
        Dim lxtb_Control_Id As TextBox = Nothing
        Dim lstr_Coordenate_xy As String = String.Empty
        Dim lstr_Coordenate() As String = Nothing

        ' Nothing in this handler sets it to False, so the form is opened on every click.
        Dim lstr_confirm As Boolean = True

        ' Quando todos os controles relacionados forem carregados, passa
        ' para cada controle
        For Each lctls_controls_sub_Table As TextBox In Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)
            'Verifica se o controle atual é o text box id de cada sub tabela
            If TypeOf lctls_controls_sub_Table Is TextBox Then
                ' Same lookup as in the service-drop handler: the button prefix is swapped for the
                ' id-box prefix, and the last match wins.
                lxtb_Control_Id = lctls_controls_sub_Table
            End If
            ' Same "F_Nox^F_Noy^D_Nox^D_Noy" string, with 0 for any blank or non-numeric box.
            lstr_Coordenate_xy = CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) & "^" & CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) & "^" & CDbl(IIf(IsNumeric(Txt_D_Nox.Text), Txt_D_Nox.Text, 0)) & "^" & CDbl(IIf(IsNumeric(Txt_D_Noy.Text), Txt_D_Noy.Text, 0))
            lstr_Coordenate = Split(lstr_Coordenate_xy, "^")
        Next

        With lcls_Parameters_Forms
            ' 0 when the linked id box is blank, so the child form opens without a record loaded.
            .Id = CDbl(IIf(IsNumeric(lxtb_Control_Id.Text), lxtb_Control_Id.Text, 0))
            .Criterion_Owner = Get_Criterion_Un_Consumidor_Search_Sub_Tables(Me, sender)
            .Coodernada_xy = lstr_Coordenate
            .Dt_Conection = Dtp_Dt_Ligacao.Value
        End With

        If lstr_confirm Then
            Call_Form(Me, sender, lcls_Parameters_Forms)
        End If
    End Sub

    ''' <summary>
    ''' Shared handler for the first, previous, next and last buttons of every sub-table. The button
    ''' name identifies both the table and the direction.
    ''' </summary>
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) _
        Handles _
            Btn_Reg_Pri_Tipo_Grupo_Tensao.Click _
            , Btn_Reg_Ant_Tipo_Grupo_Tensao.Click _
            , Btn_Reg_Prox_Tipo_Grupo_Tensao.Click _
            , Btn_Reg_Ult_Tipo_Grupo_Tensao.Click _
            , Btn_Reg_Pri_Tipo_Unidade_Consumidor.Click _
            , Btn_Reg_Ant_Tipo_Unidade_Consumidor.Click _
            , Btn_Reg_Prox_Tipo_Unidade_Consumidor.Click _
            , Btn_Reg_Ult_Tipo_Unidade_Consumidor.Click _
            , Btn_Reg_Pri_Tipo_Classe.Click _
            , Btn_Reg_Ant_Tipo_Classe.Click _
            , Btn_Reg_Prox_Tipo_Classe.Click _
            , Btn_Reg_Ult_Tipo_Classe.Click _
            , Btn_Reg_Pri_Tipo_Classe_Sub.Click _
            , Btn_Reg_Prox_Tipo_Classe_Sub.Click _
            , Btn_Reg_Ult_Tipo_Classe_Sub.Click _
            , Btn_Reg_Ant_Tipo_Classe_Sub.Click _
            , Btn_Reg_Pri_Tipo_Grupo_Tarifario.Click _
            , Btn_Reg_Ant_Tipo_Grupo_Tarifario.Click _
            , Btn_Reg_Prox_Tipo_Grupo_Tarifario.Click _
            , Btn_Reg_Ult_Tipo_Grupo_Tarifario.Click _
            , Btn_Reg_Pri_Situacao_Un_Consumidor.Click _
            , Btn_Reg_Ant_Situacao_Un_Consumidor.Click _
            , Btn_Reg_Prox_Situacao_Un_Consumidor.Click _
            , Btn_Reg_Ult_Situacao_Un_Consumidor.Click _
            , Btn_Reg_Pri_Posicao_Un_Consumidor.Click _
            , Btn_Reg_Ant_Posicao_Un_Consumidor.Click _
            , Btn_Reg_Prox_Posicao_Un_Consumidor.Click _
            , Btn_Reg_Ult_Posicao_Un_Consumidor.Click _
            , Btn_Reg_Pri_Alimentador.Click _
            , Btn_Reg_Prox_Alimentador.Click _
            , Btn_Reg_Ult_Alimentador.Click _
            , Btn_Reg_Ant_Alimentador.Click _
            , Btn_Reg_Pri_Conjunto_Eletrico.Click _
            , Btn_Reg_Ant_Conjunto_Eletrico.Click _
            , Btn_Reg_Prox_Conjunto_Eletrico.Click _
            , Btn_Reg_Ult_Conjunto_Eletrico.Click _
            , Btn_Reg_Pri_Subestacao.Click _
            , Btn_Reg_Ant_Subestacao.Click _
            , Btn_Reg_Prox_Subestacao.Click _
            , Btn_Reg_Ult_Subestacao.Click _
            , Btn_Reg_Pri_Un_Transformador.Click _
            , Btn_Reg_Ant_Un_Transformador.Click _
            , Btn_Reg_Prox_Un_Transformador.Click _
            , Btn_Reg_Ult_Un_Transformador.Click _
            , Btn_Reg_Pri_Tipo_Fase_Conexao.Click _
            , Btn_Reg_Ant_Tipo_Fase_Conexao.Click _
            , Btn_Reg_Prox_Tipo_Fase_Conexao.Click _
            , Btn_Reg_Ult_Tipo_Fase_Conexao.Click _
            , Btn_Reg_Pri_Tipo_Tensao.Click _
            , Btn_Reg_Ant_Tipo_Tensao.Click _
            , Btn_Reg_Prox_Tipo_Tensao.Click _
            , Btn_Reg_Ult_Tipo_Tensao.Click _
            , Btn_Reg_Pri_Regiao.Click _
            , Btn_Reg_Ant_Regiao.Click _
            , Btn_Reg_Prox_Regiao.Click _
            , Btn_Reg_Ult_Regiao.Click _
            , Btn_Reg_Pri_Cep_Uf.Click _
            , Btn_Reg_Ant_Cep_Uf.Click _
            , Btn_Reg_Prox_Cep_Uf.Click _
            , Btn_Reg_Ult_Cep_Uf.Click _
            , Btn_Reg_Pri_Cep_Cidade.Click _
            , Btn_Reg_Ant_Cep_Cidade.Click _
            , Btn_Reg_Prox_Cep_Cidade.Click _
            , Btn_Reg_Ult_Cep_Cidade.Click _
            , Btn_Reg_Pri_Cep_Distrito.Click _
            , Btn_Reg_Ant_Cep_Distrito.Click _
            , Btn_Reg_Prox_Cep_Distrito.Click _
            , Btn_Reg_Ult_Cep_Distrito.Click _
            , Btn_Reg_Pri_Cep_Bairro.Click _
            , Btn_Reg_Ant_Cep_Bairro.Click _
            , Btn_Reg_Prox_Cep_Bairro.Click _
            , Btn_Reg_Ult_Cep_Bairro.Click _
            , Btn_Reg_Pri_Cep_Logradouro.Click _
            , Btn_Reg_Ult_Cep_Logradouro.Click _
            , Btn_Reg_Prox_Cep_Logradouro.Click _
            , Btn_Reg_Ant_Cep_Logradouro.Click _
            , Btn_Reg_Ult_Tipo_Posto_Horario.Click _
            , Btn_Reg_Pri_Tipo_Posto_Horario.Click _
            , Btn_Reg_Prox_Tipo_Posto_Horario.Click _
            , Btn_Reg_Ant_Tipo_Posto_Horario.Click _
            , Btn_Reg_Ult_Tipo_Vip.Click _
            , Btn_Reg_Pri_Tipo_Vip.Click _
            , Btn_Reg_Prox_Tipo_Vip.Click _
            , Btn_Reg_Ant_Tipo_Vip.Click _
            , Btn_Reg_Ant_Un_Seccionador.Click _
            , Btn_Reg_Prox_Un_Seccionador.Click _
            , Btn_Reg_Pri_Un_Seccionador.Click _
            , Btn_Reg_Ult_Un_Seccionador.Click _
            , Btn_Reg_Ult_Tipo_Sistema_Atendimento.Click _
            , Btn_Reg_Pri_Tipo_Sistema_Atendimento.Click _
            , Btn_Reg_Prox_Tipo_Sistema_Atendimento.Click _
            , Btn_Reg_Ant_Tipo_Sistema_Atendimento.Click _
            , Btn_Reg_Ult_Tipo_Padrao_Medicao.Click _
            , Btn_Reg_Pri_Tipo_Padrao_Medicao.Click _
            , Btn_Reg_Prox_Tipo_Padrao_Medicao.Click _
            , Btn_Reg_Ant_Tipo_Padrao_Medicao.Click _
            , Btn_Reg_Ult_Conjunto_Medicao.Click _
            , Btn_Reg_Pri_Conjunto_Medicao.Click _
            , Btn_Reg_Prox_Conjunto_Medicao.Click _
            , Btn_Reg_Ant_Conjunto_Medicao.Click

        ' For address tables, navigation is followed by clearing the address fields tied to the
        ' one that changed, so a new state or city does not keep stale lower-level values.
        If Valid_Table_Cep(Normalize_Table_Name_Special(sender.Name.ToString)) Then
            'chamo a função para pegar os dados, mas apenas de determinada tabela
            Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, False, False, ""), Get_Criterion_Query_Address(Me, sender.Name), "", Nothing)
            ' Must run after Navigate_Sub_Tables, otherwise the fields just loaded would be
            ' cleared.
            Set_Clear_Fields_Address(Me, sender.Name)
            ' Refreshes which address fields are enabled after the clearing above.
            Set_Enable_Clear_Address(Me)

            'Tenho que separar os bairros dentre as cidades, sendo assim
            'preciso verificar se os distritos também estão preenchidos 
            If sender.Name.ToString.ToLower.Contains("cep_cidade") Then
                ' When the city changes, the district fields are reloaded from
                ' Txt_Id_Cep_Distrito. The fields below the district are then cleared as if the
                ' district itself had been navigated.
                Set_Fields_Distrito(Me, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Cep_Distrito.Name, True, "", True, True, False, False, ""))
                Set_Clear_Fields_Address(Me, "cep_distrito")
                Set_Enable_Clear_Address(Me)
            End If
        Else
            'chamo a função para pegar os dados, mas apenas de determinada tabela
            Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, False, False, ""), Get_Criterion_Un_Consumidor_Search_Sub_Tables(Me, sender), "", Nothing)
        End If

        ' After navigation, some tables load extra data into the form; the table name is taken
        ' from the button name again.
        If Normalize_Table_Name_Special(sender.Name.ToString) = CO_Table_Ramal_Ligacao Then
            Localizar_Dados_Ramal_Ligacao()
        ElseIf Normalize_Table_Name_Special(sender.Name.ToString) = CO_Table_Eq_Medidor Then
            Localizar_Dados_Medidor()
        ElseIf Normalize_Table_Name_Special(sender.name.ToString).ToLower = CO_Table_Tipo_Padrao_Medicao Then
            ' The symbology file follows the measurement-pattern id just loaded, with 0 used when
            ' that id is blank or non-numeric.
            Txt_Arquivo_Simbologia.Text = Get_Simbology_File_Consumer_Unit(CLng(IIf(IsNumeric(Txt_Id_Tipo_Padrao_Medicao.Text), Txt_Id_Tipo_Padrao_Medicao.Text, 0)))
        End If

    End Sub

#Region "Movimentações"
    ''' <summary>
    ''' Opens the service-drop movement form in split mode. Three conditions must hold: the rules
    ''' pass, a drop exists, and the drop serves more than one consumer unit.
    ''' </summary>
    Private Sub Btn_Ramal_Ligacao_Desagrupa_Dmv_Click(sender As Object, e As EventArgs) Handles Btn_Ramal_Ligacao_Desagrupa_Dmv.Click
        Dim lcls_Parameters_Forms As Call_Forms
        lcls_Parameters_Forms = New Call_Forms

        If Valid_Rules(True, False) Then
            ' A drop id of 0 or a blank id means there is nothing to split.
            If CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0)) > 0 Then
                ' For example, Txt_Qtd_Uc = 1 or blank shows the message below, while 2 opens the
                ' form.
                If CInt(IIf(IsNumeric(Txt_Qtd_Uc.Text), Txt_Qtd_Uc.Text, 0)) > 1 Then
                    With lcls_Parameters_Forms
                        ' Both ids are 0 and the rule is Install, so the movement form creates a
                        ' new drop instead of replacing the current one.
                        .Id_Old = 0
                        .Id = 0
                        .Rule_Mov = CO_Rule_Mov_Eq_Install
                        ' Movement date, protocol, sub-protocol and work-order sequence are copied
                        ' from the parameters this form was opened with, tying the movement to the
                        ' same service order.
                        .Dt_Movimento = icls_Parameters_Forms.Dt_Movimento
                        .Protocol = icls_Parameters_Forms.Protocol
                        .SubProtocol = icls_Parameters_Forms.SubProtocol
                        .Id_Sequencia_Os = icls_Parameters_Forms.Id_Sequencia_Os
                        .Method_Exclude_Form_List = String.Empty
                        ' Identifies the consumer unit being moved off the shared drop, with 0
                        ' when Txt_Id is blank.
                        .Id_Un_Consumer = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
                        .Ds_Un_Consumer = Txt_Descricao.Text
                        .Dt_Conection = Dtp_Dt_Ligacao.Value
                        .Identifier_Zone = Txt_Zona.Text
                        .Identifier_Book = Txt_Livro.Text
                        .Identifier_Account = Txt_Conta.Text
                        ' The measurement-pattern id, acronym and description travel together, so
                        ' the movement form does not need to look them up.
                        .Id_Type_Default_Meterage = CDbl(IIf(IsNumeric(Txt_Id_Tipo_Padrao_Medicao.Text), Txt_Id_Tipo_Padrao_Medicao.Text, 0))
                        .Sg_Type_Default_Meterage = Txt_Sg_Tipo_Padrao_Medicao.Text
                        .Ds_Type_Default_Meterage = Txt_Ds_Tipo_Padrao_Medicao.Text
                    End With

                    Dim Movimento_Ramal_Ligacao_Dmv As New Frm_Movimento_Ramal_Ligacao_Dmv(lcls_Parameters_Forms)
                    ' Shown modeless with this form as owner, so the handler returns at once while
                    ' the movement form stays open.
                    Movimento_Ramal_Ligacao_Dmv.Show(Me)
                Else
                    MessageBox.Show("Para realizar o desagrupamento de ramal de ligação é necessário que este ramal possua mais de uma unidade consumidora", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show("Para realizar o desagrupamento de ramal de ligação é necessário que este consumidor possui um ramal já existente", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Opens the same movement form to replace the existing service drop.
    ''' </summary>
    Private Sub Btn_Ramal_Ligacao_Dmv_Click(sender As Object, e As EventArgs) Handles Btn_Ramal_Ligacao_Dmv.Click
        Dim lcls_Parameters_Forms As Call_Forms
        lcls_Parameters_Forms = New Call_Forms

        If Valid_Rules(True, False) Then
            If CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0)) > 0 Then
                With lcls_Parameters_Forms
                    ' The current drop becomes Id_Old, and Id 0 with the Replace rule asks for a
                    ' new drop to take its place.
                    .Id_Old = CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0))
                    .Id = 0
                    If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Padrao_Medicao.Text), Txt_Id_Tipo_Padrao_Medicao.Text, 0)) = 1 Then
                    End If
                    .Rule_Mov = CO_Rule_Mov_Eq_Replace
                    .Dt_Movimento = icls_Parameters_Forms.Dt_Movimento
                    .Protocol = icls_Parameters_Forms.Protocol
                    .SubProtocol = icls_Parameters_Forms.SubProtocol
                    .Id_Sequencia_Os = icls_Parameters_Forms.Id_Sequencia_Os
                    .Method_Exclude_Form_List = String.Empty
                    .Id_Un_Consumer = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
                    .Ds_Un_Consumer = Txt_Descricao.Text
                    .Dt_Conection = Dtp_Dt_Ligacao.Value
                    .Identifier_Zone = Txt_Zona.Text
                    .Identifier_Book = Txt_Livro.Text
                    .Identifier_Account = Txt_Conta.Text
                    .Id_Type_Default_Meterage = CDbl(IIf(IsNumeric(Txt_Id_Tipo_Padrao_Medicao.Text), Txt_Id_Tipo_Padrao_Medicao.Text, 0))
                    .Sg_Type_Default_Meterage = Txt_Sg_Tipo_Padrao_Medicao.Text
                    .Ds_Type_Default_Meterage = Txt_Ds_Tipo_Padrao_Medicao.Text
                    ' The warehouse-issue id and description are passed through, and a missing
                    ' description becomes an empty string.
                    .Id_Saida_Almox = icls_Parameters_Forms.Id_Saida_Almox
                    .Ds_Saida_Almox = CStr(IIf(IsNothing(icls_Parameters_Forms.Ds_Saida_Almox), "", icls_Parameters_Forms.Ds_Saida_Almox))
                End With

                Dim Frm_Mov_Ramal_Ligacao_Dmv As New Frm_Movimento_Ramal_Ligacao_Dmv(lcls_Parameters_Forms)

                ' Modeless, like the split case.
                Frm_Mov_Ramal_Ligacao_Dmv.Show(Me)
            Else
                MessageBox.Show("Para realizar a troca de ramal de ligação é necessário que este consumidor possui um ramal já existente", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picks the meter movement type from the form-level old and new meter ids, then opens the
    ''' meter movement form.
    ''' </summary>
    Private Sub Btn_Eq_Medidor_Dmv_Click(sender As Object, e As EventArgs) Handles Btn_Eq_Medidor_Dmv.Click
        Dim lstr_type_of_inclusion As String = String.Empty
        ' Both rule flags are False; a measurement pattern is then required, and a current meter
        ' is required, otherwise nothing happens without any message.
        If Valid_Rules(False, False) Then
            If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Padrao_Medicao.Text), Txt_Id_Tipo_Padrao_Medicao.Text, 0)) > 0 Then
                If CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0)) > 0 Then
                    ' Replace when a new meter is set and differs from the old one, or from the
                    ' current meter if no old one is set. For example, with Old 0, New 7 and
                    ' current 5, 7 <> 5 gives Replace. With Old 0, New 5 and current 5, the next
                    ' branch gives Install.
                    If icls_Parameters_Forms.Id_Eq_Meterage_New > 0 _
                      AndAlso icls_Parameters_Forms.Id_Eq_Meterage_New <> IIf(icls_Parameters_Forms.Id_Eq_Meterage_Old > 0, icls_Parameters_Forms.Id_Eq_Meterage_Old, CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0))) _
                      Then
                        lstr_type_of_inclusion = CO_Rule_Mov_Eq_Replace
                    ElseIf icls_Parameters_Forms.Id_Eq_Meterage_Old > 0 Then
                        ' An old meter with no different new one means removal; for example, Old 5
                        ' and New 0, or Old 5 and New 5.
                        lstr_type_of_inclusion = CO_Rule_Mov_Eq_Remove
                    ElseIf icls_Parameters_Forms.Id_Eq_Meterage_New > 0 Then
                        ' Reached only when Old is 0 and New equals the current meter.
                        lstr_type_of_inclusion = CO_Rule_Mov_Eq_Install
                    End If

                    ' When neither Old nor New is set, the current meter becomes Old and the type
                    ' is forced to Replace. Example: current meter 5 gives Old 5 and Replace. This
                    ' writes to the form-level parameters until a finished movement clears them
                    ' (Upd_Id_Eq_Medidor), so the next one starts from the meter then installed.
                    If icls_Parameters_Forms.Id_Eq_Meterage_Old = 0 AndAlso icls_Parameters_Forms.Id_Eq_Meterage_New = 0 Then
                        ' The conversion cannot fail here, because the meter id was already
                        ' checked to be numeric and positive above.
                        icls_Parameters_Forms.Id_Eq_Meterage_Old = CLng(Txt_Id_Eq_Medidor.Text)
                        lstr_type_of_inclusion = CO_Rule_Mov_Eq_Replace
                    End If

                    ' The constructor takes the old meter, the movement type, the new meter, then
                    ' the date, protocol, sub-protocol and work-order sequence from the form
                    ' parameters.
                    Dim Frm_Eq_Medidor_Dmv As New Frm_Movimento_Eq_Medidor_Dmv(icls_Parameters_Forms.Id_Eq_Meterage_Old, lstr_type_of_inclusion, icls_Parameters_Forms.Id_Eq_Meterage_New, icls_Parameters_Forms.Dt_Movimento, icls_Parameters_Forms.Protocol, icls_Parameters_Forms.SubProtocol, icls_Parameters_Forms.Id_Sequencia_Os, "")
                    Frm_Eq_Medidor_Dmv.Show(Me)
                End If
            Else
                MessageBox.Show("Você precisa informar o tipo de padrão de medição!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub
#End Region


End Class
