' Event handlers for the medium-voltage segment registration form: the toolbar actions (save,
' delete, search and record navigation, print, refresh, set default, divide, audit) and the
' lookup, registration, navigation and id-entry controls of its sub-tables. Save checks its
' business rules one at a time and stops at the first that fails. It then saves through Mod_Query
' and updates the toolbar and, when opened from the movement form, that owner form. The focus
' handlers share state through ibln_control_search, which turns them on, and idbl_ctrl_ids, which
' GotFocus records so LostFocus can tell whether an id changed. Many handlers find partner
' controls by rewriting the sender's name and call methods by name, so control names, name
' constants and method names must stay in step.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa

Imports Falcon_Rel.mod_Impressao

Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

Partial Public Class Frm_Cadastro_Segmento_Media_Tensao
    Inherits System.Windows.Forms.Form

    '**************************************************************************************************************************************
    '-> INICIO 
    'ToolStrip
    ''' <summary>
    ''' Esta rotina é responsável por salvar o registro ativo e inativos
    ''' </summary>
    ''' <remarks>
    ''' Retorna o valor 1 para registro salvo com sucesso e valor 2 para registro inativo
    ''' </remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim ls_alias As String = String.Empty
        Dim li_return As Integer = -1
        ' Captured once, before validation and saving. Non-numeric text gives 0, so "abc" or an
        ' empty box is treated like a new record, id 0.
        Dim lbl_id As Double = CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double)

        ' The checks run in a fixed order and each one exits at its first failure. Later rules are
        ' never evaluated, and nothing is saved until all of them pass.
        If Not Mod_Business_Rules.IsValid_Region_Notable_Point(Me.Txt_Id_Regiao, Me.Txt_Id_Ponto_Notavel_1) Then
            'MessageBox da validação da regra 
            MessageBox.Show(Mod_Business_Rules.Message_Region_Notable_Point, Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If Not Mod_Business_Rules.IsValid_Feeder_Substation(Me.Txt_Id_Alimentador, Me.Txt_Id_Subestacao) Then
            'MessageBox da validação da regra
            MessageBox.Show(Mod_Business_Rules.Message_Feeder_Substation, Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The three X text boxes are joined as strings, not added, so "1", "", "3" reach the rule
        ' as "13".
        If Not Mod_Business_Rules.IsValid_Connection_X_Phase_Connection(Me.Txt_X1.Text + Me.Txt_X2.Text + Me.Txt_X3.Text, Me.Txt_Sg_Tipo_Fase_Conexao.Text) Then
            'MessageBox da validação da regra 
            MessageBox.Show(Mod_Business_Rules.Message_Phase_X_Phase_Connection, Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The notable-point previous/next rule applies only to a new record. A non-numeric or
        ' empty Txt_Id counts as 0 here. An existing record with a positive id skips this check.
        If CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Double) = 0 Then
            ' Each notable point id falls back to 0 when its text is not numeric, so a blank point
            ' reaches the rule as 0 rather than raising a conversion error.
            If Not Mod_Business_Rules.IsValid_Notable_Point_Not_Segment_Medium_Voltage_Previous_Next(CDbl(IIf(IsNumeric(Me.Txt_Id_Ponto_Notavel_1.Text), Me.Txt_Id_Ponto_Notavel_1.Text, 0)),
                                                                                                         CDbl(IIf(IsNumeric(Me.Txt_Id_Ponto_Notavel_2.Text), Me.Txt_Id_Ponto_Notavel_2.Text, 0))) Then
                'MessageBox da validação da regra 
                MessageBox.Show(Mod_Business_Rules.Message_Notable_Point_Not_Segment_Medium_Voltage_Previous_Next, Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        End If

        ' A length that is blank, non-numeric or exactly 0 blocks the save. A negative number
        ' passes this check.
        If CType(IIf(IsNumeric(Me.Txt_Vl_Comprimento.Text), Me.Txt_Vl_Comprimento.Text, 0), Double) = 0 Then
            MessageBox.Show("O comprimento não foi informado!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Passes for 0 (insert) and any positive id, so a negative id typed into Txt_Id silently
        ' skips the save.
        If lbl_id = 0 Or lbl_id > 0 Then
            'chamar rotina de save
            li_return = Falcon_Dic.Mod_Query.Save(Me, istr_table_name, lbl_id, False)

            ' Only result 1 runs the post-save steps and only 2 offers reactivation. Any other
            ' return value leaves the form unchanged with no message.
            If li_return = 1 Then
                'Cria o rabisco para o objeto (Tabela principal)
                If CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Double) > 0 Then
                    'Job
                    Call Falcon_Dic.Mod_Query.Create_Job_Segment_Medium_Voltage(CDbl(Me.Txt_Id.Text))
                End If

                'Carrego o nome do alias para ficar mais dinâmico e não precisar alterar
                'com o sufixo do formulário
                If Not (IsNothing(Me.icls_Parameters_Forms)) Then

                    ' Rule_Alias can be Nothing, so it becomes "" here. The alias is appended to
                    ' the owner's field name below, and without it the plain
                    ' "Txt_Id_Segmento_Media_Tensao" name is used.
                    ls_alias = IIf(IsNothing(Me.icls_Parameters_Forms.Rule_Alias), "", Me.icls_Parameters_Forms.Rule_Alias)

                End If

                ' This re-reads Txt_Id instead of using lbl_id taken before the save. For a record
                ' that started as 0, the owner is updated only if Txt_Id now holds a positive
                ' number.
                If Not (Me.Owner Is Nothing) Then

                    If CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Double) > 0 Then

                        ' Owners are matched by comparing the form's Name with the movement form's
                        ' class name. This works only while the owner keeps a Name equal to its
                        ' type name. Any other owner gets nothing here.
                        Select Case Me.Owner.Name

                            Case GetType(Frm_Movimento_Segmento_Media_Tensao_Dmv).Name

                                ' This writes the saved id into the owner's text box named by the
                                ' fixed prefix plus the alias suffix. For example, alias "_2"
                                ' targets "Txt_Id_Segmento_Media_Tensao_2".
                                Call Set_Value_Field_Id(Me.Owner, "Txt_Id_Segmento_Media_Tensao" & ls_alias, CType(Me.Txt_Id.Text, Double))
                                ' CallByName resolves the owner's method from the
                                ' CO_Method_Search_Default_Sub_Tables constant at run time.
                                ' Renaming that method on the owner fails only at run time, not at
                                ' compile time.
                                Call CallByName(Me.Owner, CO_Method_Search_Default_Sub_Tables, CallType.Method, CType(Me.Txt_Id.Text, Double), Me.istr_table_name)

                        End Select

                    End If

                End If

                ' Resets the toolbar buttons for the save action, after the owner has been
                ' updated.
                Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                ' Clearing the new-record flag and locking both date pickers means the
                ' installation and immobilization dates cannot be edited once the record exists.
                Me.ibln_ctrl_new = False
                Me.Dtp_Dt_Instalacao.Enabled = False
                Me.Dtp_Dt_Imobilizacao.Enabled = False

                If Me.Owner IsNot Nothing Then

                    If Me.Owner.Name = GetType(Frm_Movimento_Segmento_Media_Tensao_Dmv).Name Then

                        ' When the movement form opened this one, a successful save closes it
                        ' through the Close button's own click handler, after the owner already
                        ' holds the new id.
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    End If

                End If

            ElseIf li_return = 2 Then 'Controle por campos únicos

                ' Button2 (No) is the default, so pressing Enter does not reactivate the record by
                ' accident.
                If MessageBox.Show("Este registro está desativado." & vbNewLine &
                                   "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo,
                                   MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                    ' Reactivation reuses the id captured before the save. The toolbar is
                    ' refreshed only when Save_Reactivate returns True.
                    If Mod_Query.Save_Reactivate({istr_table_name}, lbl_id, "") Then
                        Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                    End If

                End If

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' The record to delete is taken from Txt_Id, falling back to 0 for non-numeric text. The
        ' toolbar is reset only when Exclude reports success.
        If Mod_Query.Exclude(Me, istr_table_name, CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Double)) Then
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        End If

    End Sub

    ''' <summary>
    ''' One handler serves the search button and the four record-navigation buttons. The clicked
    ''' button is identified by a substring of its name.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click,
                                                                                               Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click,
                                                                                               Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        ' sender is read through late binding and lowercased, so each CO_Btn_Manager_* constant
        ' must be a lowercase substring of its button name. The first constant that matches
        ' decides the action.
        Dim ls_sender As String = sender.Name.ToString.ToLower

        If ls_sender.Contains(CO_Btn_Manager_Search) Then

            ' Opens the dynamic search for this table, filtered by the form's criterion owner.
            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_table_name, Me.istr_criterion_owner)

        ElseIf ls_sender.Contains(CO_Btn_Manager_Next) Then

            ' Next starts from the current id, or 0 when Txt_Id is not numeric.
            Call Me.Localizar(CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Double), CO_Navigate_Next)

        ElseIf ls_sender.Contains(CO_Btn_Manager_Previous) Then

            ' Previous falls back to 1 rather than 0 when Txt_Id is not numeric. An empty box
            ' therefore starts from id 1.
            Call Me.Localizar(CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1), Double), CO_Navigate_Previous)

        ElseIf ls_sender.Contains(CO_Btn_Manager_First) Then
            ' First and Last pass 0 instead of the current id. The position comes from the
            ' navigation constant alone.
            Call Me.Localizar(0, CO_Navigate_First)

        ElseIf ls_sender.Contains(CO_Btn_Manager_Last) Then

            Call Me.Localizar(0, CO_Navigate_Last)

        End If

        ls_sender = Nothing

    End Sub


    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        ' Prints the listing for this table from the Falcon database connection.
        Call Imprimir_Listagem_Cadastros(Me, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, istr_table_name)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Atualizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Atualizar.Click

        ' Refresh reloads only a record with a positive id. Blank, non-numeric or 0 shows the
        ' information message instead.
        If CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Double) > 0 Then
            Call Me.Localizar(CType(Me.Txt_Id.Text, Double), CO_Navigate_Broad)

        Else
            MessageBox.Show("Você precisa ter um segmento de média tensão informado!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' The numeric test comes before the conversion so that non-numeric text is skipped rather
        ' than raising an error. Zero or blank does nothing, with no message.
        If IsNumeric(Me.Txt_Id.Text) Then

            If CType(Me.Txt_Id.Text, Double) > 0 Then

                Call Mod_Query.Set_Default_Registry(istr_table_name, CType(Me.Txt_Id.Text, Double))

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Dividir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Dividir.Click

        ' The Using block disposes the divide dialog whether or not the user confirms it.
        Using lfrm_divide As New Falcon_Sys.Frm_Divide_Segment_Notable_Point()
            If lfrm_divide.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                ' After a confirmed divide, the current record is reloaded and the toolbar is
                ' re-initialised with the criterion owner, so the form shows the segment as it is
                ' after the divide.
                Call Me.Localizar(CType(Me.Txt_Id.Text, Double), CO_Navigate_Broad)
                Call Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_criterion_owner)

            End If
        End Using

    End Sub
    '<- FINAL 
    '************************************************************************************************************************************
    'Status Strip
    '-> INICIO 
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Double-clicking the status strip shows the audit trail of the current record, or of id 0
        ' when Txt_Id is not numeric.
        Call Visualize_Audit(Me, Me.istr_table_name, CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Double))

    End Sub
    '<- FINAL 
    '*************************************************************************************************************************************
    'Btn_Localiza
    '-> INICIO 

    ''' <summary>
    ''' Localiza uma sub tabela no formulário
    ''' </summary>
    ''' <param name="sender">Objeto que representa o controle que enviou este evento</param>
    ''' <param name="e">Objeto que representa os argumentos de evento</param>
    ''' <example>
    ''' Utilizar no evento Btn_Localiza_Sub_Tabelas_Click
    ''' <code><para>Sintaxe:</para>
    ''' Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Exemplo.Click
    ''' End Sub
    ''' </code>
    ''' </example>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Subestacao.Click,
                                                                                        Btn_Localiza_Alimentador.Click, Btn_Localiza_Proprietario.Click,
                                                                                        Btn_Localiza_Conjunto_Eletrico.Click, Btn_Localiza_Situacao_Segmento_Media_Tensao.Click,
                                                                                        Btn_Localiza_Un_Seccionador.Click, Btn_Localiza_Tipo_Jumper_Segmento.Click,
                                                                                        Btn_Localiza_Tipo_Fase_Conexao.Click, Btn_Localiza_Tipo_Instalacao.Click,
                                                                                        Btn_Localiza_Regiao.Click, Btn_Localiza_Tipo_Natureza_Segmento.Click,
                                                                                        Btn_Localiza_Tipo_Trecho_Segmento.Click, Btn_Localiza_Segmento_Condutor.Click,
                                                                                        Btn_Localiza_Tipo_Fases_Polos.Click

        ' All fourteen lookup buttons share this handler. The search criterion is built from the
        ' clicked button and the ibln_medium_voltage_neutral flag, so one button can filter
        ' differently depending on that flag.
        Call Search_Sub_Table_Click(Me, sender, Get_Criterion_Segmento_Media_Tensao_Search_Sub_Tables(Me, sender, Me.ibln_medium_voltage_neutral))

    End Sub

    ''' <summary>
    ''' Cadastro de uma sub tabela no formulário
    ''' </summary>
    ''' <param name="sender">Objeto que representa o controle que enviou este evento</param>
    ''' <param name="e">Objeto que representa os argumentos de evento</param>
    ''' <example>
    ''' Utilizar no evento Btn_Cadastro_Sub_Tabelas_Click
    ''' <code><para>Sintaxe:</para>
    ''' Public Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Exemplo.Click
    ''' End Sub
    ''' </code>
    ''' </example>
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Subestacao.Click,
                                                                                        Btn_Cadastro_Alimentador.Click, Btn_Cadastro_Proprietario.Click,
                                                                                        Btn_Cadastro_Conjunto_Eletrico.Click, Btn_Cadastro_Situacao_Segmento_Media_Tensao.Click,
                                                                                        Btn_Cadastro_Un_Seccionador.Click, Btn_Cadastro_Tipo_Jumper_Segmento.Click,
                                                                                        Btn_Cadastro_Tipo_Fase_Conexao.Click, Btn_Cadastro_Tipo_Instalacao.Click,
                                                                                        Btn_Cadastro_Regiao.Click, Btn_Cadastro_Tipo_Natureza_Segmento.Click,
                                                                                        Btn_Cadastro_Tipo_Trecho_Segmento.Click, Btn_Cadastro_Segmento_Condutor.Click,
                                                                                        Btn_Cadastro_Tipo_Fases_Polos.Click

        ' Call_Forms carries the id and criterion to the registration form that Call_Form opens
        ' for the clicked sub-table.
        Dim lfrz_sender As New Call_Forms
        Dim ltxt_sender As TextBox = Nothing

        ' The id text box that belongs to the button is found by swapping CO_Button_Registration
        ' for CO_TextBox_Id in the button's name. The search is recursive into child containers,
        ' and the last match wins. Every button wired here needs such a text box.
        For Each ltxt_control As TextBox In Me.Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)

            If TypeOf ltxt_control Is TextBox Then
                ltxt_sender = ltxt_control
            End If

        Next

        ' A blank or non-numeric id becomes 0, so the registration form receives no preselected
        ' record.
        lfrz_sender.Id = CType(IIf(IsNumeric(ltxt_sender.Text), ltxt_sender.Text, 0), Double)
        ' The registration form gets the same criterion the lookup button would use, so both
        ' follow the same neutral-flag filtering.
        lfrz_sender.Criterion_Owner = Get_Criterion_Segmento_Media_Tensao_Search_Sub_Tables(Me, sender, Me.ibln_medium_voltage_neutral)

        Call Call_Form(Me, sender, lfrz_sender)

    End Sub

    ''' <summary>
    ''' Controla a navegação entre os botões das sub tabelas
    ''' </summary>
    ''' <param name="sender">Objeto que representa o controle que enviou este evento</param>
    ''' <param name="e">Objeto que representa os argumentos de evento</param>
    ''' <example>
    ''' Utilizar no evento Btn_Reg_Navega_Sub_Tabelas_Click em botões de Proximo e Anterior da Sub_Tabela
    ''' <code><para>Sintaxe:</para>
    ''' Public Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Prox_Exemplo.Click, Btn_Reg_Ant_Exemplo.Click
    ''' End Sub
    ''' </code>
    ''' </example>
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Reg_Pri_Subestacao.Click,
                                                                                                                     Btn_Reg_Ult_Subestacao.Click, Btn_Reg_Ant_Subestacao.Click, Btn_Reg_Prox_Subestacao.Click,
                                                                                                                     Btn_Reg_Pri_Proprietario.Click, Btn_Reg_Ult_Proprietario.Click, Btn_Reg_Ant_Proprietario.Click,
                                                                                                                     Btn_Reg_Prox_Proprietario.Click, Btn_Reg_Pri_Alimentador.Click, Btn_Reg_Ult_Alimentador.Click,
                                                                                                                     Btn_Reg_Ant_Alimentador.Click, Btn_Reg_Prox_Alimentador.Click, Btn_Reg_Pri_Tipo_Fase_Conexao.Click,
                                                                                                                     Btn_Reg_Ult_Tipo_Fase_Conexao.Click, Btn_Reg_Ant_Tipo_Fase_Conexao.Click, Btn_Reg_Prox_Tipo_Fase_Conexao.Click,
                                                                                                                     Btn_Reg_Prox_Conjunto_Eletrico.Click, Btn_Reg_Ult_Conjunto_Eletrico.Click, Btn_Reg_Ant_Conjunto_Eletrico.Click,
                                                                                                                     Btn_Reg_Pri_Conjunto_Eletrico.Click, Btn_Reg_Prox_Situacao_Segmento_Media_Tensao.Click, Btn_Reg_Ult_Situacao_Segmento_Media_Tensao.Click,
                                                                                                                     Btn_Reg_Ant_Situacao_Segmento_Media_Tensao.Click, Btn_Reg_Pri_Situacao_Segmento_Media_Tensao.Click, Btn_Reg_Prox_Segmento_Condutor.Click,
                                                                                                                     Btn_Reg_Ult_Segmento_Condutor.Click, Btn_Reg_Ant_Segmento_Condutor.Click, Btn_Reg_Pri_Segmento_Condutor.Click,
                                                                                                                     Btn_Reg_Ult_Un_Seccionador.Click, Btn_Reg_Pri_Un_Seccionador.Click, Btn_Reg_Prox_Un_Seccionador.Click,
                                                                                                                     Btn_Reg_Ant_Un_Seccionador.Click, Btn_Reg_Prox_Tipo_Jumper_Segmento.Click, Btn_Reg_Ult_Tipo_Jumper_Segmento.Click,
                                                                                                                     Btn_Reg_Ant_Tipo_Jumper_Segmento.Click, Btn_Reg_Pri_Tipo_Jumper_Segmento.Click, Btn_Reg_Prox_Tipo_Instalacao.Click,
                                                                                                                     Btn_Reg_Ult_Tipo_Instalacao.Click, Btn_Reg_Ant_Tipo_Instalacao.Click, Btn_Reg_Pri_Tipo_Instalacao.Click,
                                                                                                                     Btn_Reg_Pri_Regiao.Click, Btn_Reg_Ult_Regiao.Click, Btn_Reg_Ant_Regiao.Click,
                                                                                                                     Btn_Reg_Prox_Regiao.Click, Btn_Reg_Prox_Tipo_Trecho_Segmento.Click, Btn_Reg_Ult_Tipo_Trecho_Segmento.Click,
                                                                                                                     Btn_Reg_Pri_Tipo_Trecho_Segmento.Click, Btn_Reg_Ant_Tipo_Trecho_Segmento.Click, Btn_Reg_Prox_Tipo_Natureza_Segmento.Click,
                                                                                                                     Btn_Reg_Ult_Tipo_Natureza_Segmento.Click, Btn_Reg_Pri_Tipo_Natureza_Segmento.Click, Btn_Reg_Ant_Tipo_Natureza_Segmento.Click,
                                                                                                                     Btn_Reg_Pri_Tipo_Fases_Polos.Click, Btn_Reg_Ant_Tipo_Fases_Polos.Click, Btn_Reg_Prox_Tipo_Fases_Polos.Click,
                                                                                                                     Btn_Reg_Ult_Tipo_Fases_Polos.Click

        ' This collects the controls of the clicked button's sub-table. Every optional argument is
        ' skipped except the last, the id text box name built from CO_TextBox_Id, "_" and the
        ' table name normalised from the button name.
        Dim lctrl_controls() As Control = Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, sender.name,,,,,, , Falcon_Dic.Clas_Objetos.CO_TextBox_Id & "_" & Falcon_Sup.Mod_Head.Normalize_Table_Name_Special(sender.Name))

        ' Moves the sub-table to its first, last, previous or next record according to the clicked
        ' button, using the same criterion as lookup and registration.
        Call Navigate_Sub_Tables(sender, lctrl_controls, Get_Criterion_Segmento_Media_Tensao_Search_Sub_Tables(Me, sender, Me.ibln_medium_voltage_neutral))

        ' The conductor segment needs an extra load after navigation, so
        ' Localizar_Dados_Segmento_Condutor runs only when the button's normalised table name
        ' equals CO_Table_Segmento_Condutor.
        If Falcon_Sup.Mod_Head.Normalize_Table_Name_Special(sender.Name.ToString) = CO_Table_Segmento_Condutor Then

            Call Me.Localizar_Dados_Segmento_Condutor()

        End If

    End Sub

    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Subestacao.LostFocus, Txt_Id_Proprietario.LostFocus,
                                                                                       Txt_Id_Alimentador.LostFocus, Txt_Id_Conjunto_Eletrico.LostFocus,
                                                                                       Txt_Id_Tipo_Instalacao.LostFocus, Txt_Id_Tipo_Jumper_Segmento.LostFocus,
                                                                                       Txt_Id_Tipo_Trecho_Segmento.LostFocus, Txt_Id_Regiao.LostFocus,
                                                                                       Txt_Id_Tipo_Fase_Conexao.LostFocus, Txt_Id_Tipo_Natureza_Segmento.LostFocus,
                                                                                       Txt_Id_Situacao_Segmento_Media_Tensao.LostFocus, Txt_Id_Segmento_Condutor.LostFocus,
                                                                                       Txt_Id_Un_Seccionador.LostFocus, Txt_Id_Ponto_Notavel_2.LostFocus, Txt_Posicao_2.LostFocus,
                                                                                       Txt_Id_Ponto_Notavel_1.LostFocus, Txt_Posicao_1.LostFocus, Txt_Id_Tipo_Fases_Polos.LostFocus,
                                                                                       Txt_Id_Distribuidora.LostFocus

        ' Runs only while ibln_control_search is on. It then acts only on a positive value that
        ' differs from idbl_ctrl_ids, which GotFocus stored. For example, entering a box holding
        ' 12 and leaving it at 12 does nothing, while changing it to 15 triggers the lookup.
        If Me.ibln_control_search Then
            If CType(IIf(IsNumeric(sender.Text), sender.Text, 0), Double) > 0 Then
                If CType(IIf(IsNumeric(sender.Text), sender.Text, 0), Double) <> Me.idbl_ctrl_ids Then

                    ' Position boxes share this handler but are not sub-table ids, so they skip
                    ' the sub-table search and go only through the notable-point logic below.
                    If Not sender.Name.ToString.ToLower.Contains("posicao") Then

                        Call Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.name,,,,,,, sender.Name), Get_Criterion_Segmento_Media_Tensao_Search_Sub_Tables(Me, sender, Me.ibln_medium_voltage_neutral))

                    End If

                    ' The notable-point table constant is lowercased and stripped of backticks so
                    ' it can be found inside a control name.
                    If sender.Name.ToString.ToLower.Contains(CO_Table_Ponto_Notavel.ToLower.Replace("`", "")) OrElse
                   sender.Name.ToString.ToLower.Contains("posicao") Then

                        ' Names containing "_1" (Txt_Id_Ponto_Notavel_1, Txt_Posicao_1) drive the
                        ' source side with the F coordinates. Names containing "_2" drive the load
                        ' side with the S coordinates.
                        If sender.Name.ToString.Contains("_1") Then

                            ' Btn_No_Fonte is clicked only when the first point and its position
                            ' are both positive and the point box is editable. Both source
                            ' coordinates must also still be 0 (blank or non-numeric counts as 0),
                            ' so existing coordinates trigger no click.
                            If CType(IIf(IsNumeric(Me.Txt_Id_Ponto_Notavel_1.Text), Me.Txt_Id_Ponto_Notavel_1.Text, 0), Double) > 0 Then
                                If CType(IIf(IsNumeric(Me.Txt_Posicao_1.Text), Me.Txt_Posicao_1.Text, 0), Integer) > 0 Then
                                    If Not Me.Txt_Id_Ponto_Notavel_1.ReadOnly Then

                                        If CType(IIf(IsNumeric(Me.Txt_F_Nox.Text), Me.Txt_F_Nox.Text, 0), Double) = 0 AndAlso
                                           CType(IIf(IsNumeric(Me.Txt_F_Noy.Text), Me.Txt_F_Noy.Text, 0), Double) = 0 Then

                                            Call Me.Btn_No_Fonte.PerformClick()

                                        End If

                                    End If

                                End If

                            End If

                        End If

                        If sender.Name.ToString.Contains("_2") Then

                            ' Mirrors the source-side rule for the second point. Btn_No_Carga is
                            ' clicked only while both load coordinates are 0 and the second point
                            ' box is editable.
                            If CType(IIf(IsNumeric(Me.Txt_Id_Ponto_Notavel_2.Text), Me.Txt_Id_Ponto_Notavel_2.Text, 0), Double) > 0 Then
                                If CType(IIf(IsNumeric(Me.Txt_Posicao_2.Text), Me.Txt_Posicao_2.Text, 0), Integer) > 0 Then
                                    If Not Me.Txt_Id_Ponto_Notavel_2.ReadOnly Then

                                        If CType(IIf(IsNumeric(Me.Txt_S_Nox.Text), Me.Txt_S_Nox.Text, 0), Double) = 0 AndAlso
                                           CType(IIf(IsNumeric(Me.Txt_S_Noy.Text), Me.Txt_S_Noy.Text, 0), Double) = 0 Then

                                            Call Me.Btn_No_Carga.PerformClick()

                                        End If

                                    End If

                                End If

                            End If

                        End If

                        'GCP-134
                        If CType(IIf(IsNumeric(Me.Txt_F_Nox.Text), Me.Txt_F_Nox.Text, 0), Double) > 0 AndAlso
                           CType(IIf(IsNumeric(Me.Txt_F_Noy.Text), Me.Txt_F_Noy.Text, 0), Double) > 0 AndAlso
                           CType(IIf(IsNumeric(Me.Txt_S_Nox.Text), Me.Txt_S_Nox.Text, 0), Double) > 0 AndAlso
                           CType(IIf(IsNumeric(Me.Txt_S_Noy.Text), Me.Txt_S_Noy.Text, 0), Double) > 0 Then

                            ' The distance is recalculated only when all four coordinates are
                            ' numeric and above 0. If any is blank, 0 or negative, Txt_Distancia
                            ' keeps its previous text.
                            Me.Txt_Distancia.Text = Calc_Meters_XY(CType(Me.Txt_F_Nox.Text, Double), CType(Me.Txt_F_Noy.Text, Double),
                                                                   CType(Me.Txt_S_Nox.Text, Double), CType(Me.Txt_S_Noy.Text, Double))

                        End If

                    End If

                    ' This uses Normalize_Table_Name with ToLower, while the navigation handler
                    ' compares Normalize_Table_Name_Special unchanged. Both comparisons must keep
                    ' matching CO_Table_Segmento_Condutor for the conductor data to load.
                    If Falcon_Sup.Mod_Head.Normalize_Table_Name(sender.Name).ToLower = CO_Table_Segmento_Condutor Then

                        Call Me.Localizar_Dados_Segmento_Condutor()

                    End If

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' When ibln_control_search is on and the main id changed to a positive number, the record is
    ''' loaded. A cleared box is reset to "0".
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        If Me.ibln_control_search Then
            ' IIf returns Object here, so the comparison with 0 is resolved late. Non-numeric text
            ' yields 0 and falls to the Else branch.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If CType(IIf(IsNumeric(sender.text), sender.text, 0), Double) <> Me.idbl_ctrl_ids Then

                    ' The comparison with idbl_ctrl_ids avoids reloading when the user only tabs
                    ' through the id without changing it.
                    Call Me.Localizar(CType(IIf(IsNumeric(sender.Text), sender.Text, 0), Double))

                End If

            Else

                ' Only an empty or whitespace-only id is replaced with "0". Non-numeric text such
                ' as "abc", or a value of 0 or below, is left as typed.
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' The main id, the sub-table ids, both positions and the distributor id share this handler. It
    ''' must run before the matching LostFocus, which compares against the value stored here.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus, Txt_Id_Subestacao.GotFocus,
                                                                          Txt_Id_Alimentador.GotFocus, Txt_Id_Proprietario.GotFocus,
                                                                          Txt_Id_Conjunto_Eletrico.GotFocus, Txt_Id_Tipo_Instalacao.GotFocus,
                                                                          Txt_Id_Tipo_Jumper_Segmento.GotFocus, Txt_Id_Tipo_Trecho_Segmento.GotFocus,
                                                                          Txt_Id_Regiao.GotFocus, Txt_Id_Tipo_Fase_Conexao.GotFocus,
                                                                          Txt_Id_Tipo_Natureza_Segmento.GotFocus, Txt_Id_Situacao_Segmento_Media_Tensao.GotFocus,
                                                                          Txt_Id_Un_Seccionador.GotFocus, Txt_Id_Segmento_Condutor.GotFocus,
                                                                          Txt_Id_Ponto_Notavel_2.GotFocus, Txt_Id_Ponto_Notavel_1.GotFocus, Txt_Id_Tipo_Fases_Polos.GotFocus,
                                                                          Txt_Posicao_1.GotFocus, Txt_Posicao_2.GotFocus,
                                                                          Txt_Id_Distribuidora.GotFocus

        If Me.ibln_control_search Then

            ' Selecting all lets a new id be typed straight over the old one.
            sender.SelectAll()
            ' Non-numeric text is stored as 0. A later change to a positive number always counts
            ' as a change on LostFocus.
            Me.idbl_ctrl_ids = IIf(IsNumeric(sender.Text), sender.Text, 0)

        End If

    End Sub

    ''' <summary>
    ''' Every id box, plus the phase and wire quantity boxes, shares this key filter. The position
    ''' boxes are not included.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress, Txt_Id_Subestacao.KeyPress,
                                                                                  Txt_Id_Alimentador.KeyPress, Txt_Id_Proprietario.KeyPress,
                                                                                  Txt_Id_Conjunto_Eletrico.KeyPress, Txt_Id_Tipo_Instalacao.KeyPress,
                                                                                  Txt_Id_Tipo_Jumper_Segmento.KeyPress, Txt_Id_Tipo_Trecho_Segmento.KeyPress,
                                                                                  Txt_Id_Regiao.KeyPress, Txt_Id_Tipo_Fase_Conexao.KeyPress,
                                                                                  Txt_Id_Tipo_Natureza_Segmento.KeyPress, Txt_Id_Situacao_Segmento_Media_Tensao.KeyPress,
                                                                                  Txt_Id_Un_Seccionador.KeyPress, Txt_Id_Segmento_Condutor.KeyPress,
                                                                                  Txt_Id_Ponto_Notavel_2.KeyPress, Txt_Id_Ponto_Notavel_1.KeyPress,
                                                                                  Txt_Qt_Fases.KeyPress, Txt_Qt_Fios.KeyPress, Txt_Id_Tipo_Fases_Polos.KeyPress,
                                                                                  Txt_Id_Distribuidora.KeyPress
        Call Integer_Only(e.KeyChar)

    End Sub

    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Subestacao.KeyDown, Txt_Id_Proprietario.KeyDown,
                                                                                        Txt_Id_Alimentador.KeyDown, Txt_Id_Conjunto_Eletrico.KeyDown,
                                                                                        Txt_Id_Tipo_Fase_Conexao.KeyDown, Txt_Id_Situacao_Segmento_Media_Tensao.KeyDown,
                                                                                        Txt_Id_Un_Seccionador.KeyDown, Txt_Id_Tipo_Jumper_Segmento.KeyDown,
                                                                                        Txt_Id_Tipo_Instalacao.KeyDown, Txt_Id_Regiao.KeyDown,
                                                                                        Txt_Id_Tipo_Natureza_Segmento.KeyDown, Txt_Id_Tipo_Trecho_Segmento.KeyDown,
                                                                                        Txt_Id_Segmento_Condutor.KeyDown, Txt_Id_Ponto_Notavel_2.KeyDown,
                                                                                        Txt_Id_Ponto_Notavel_1.KeyDown, Txt_Id_Tipo_Fases_Polos.KeyDown,
                                                                                        Txt_Id_Distribuidora.KeyDown

        Dim lbtn_sender As Button = Nothing

        ' F3 on a sub-table id box acts like clicking its lookup button. SuppressKeyPress keeps
        ' the F3 keystroke from going on to the text box.
        If e.KeyCode = Keys.F3 Then

            e.SuppressKeyPress = True

            ' The lookup button is found by swapping CO_TextBox_Id for CO_Button_Search in the
            ' text box name, searching child containers. The last match found is used.
            For Each lbtn_control As Button In Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)

                If TypeOf lbtn_control Is Button Then

                    lbtn_sender = lbtn_control

                End If

            Next

            'Chama o click do botão de pesquisa 
            Call CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, lbtn_sender, e)

        End If

    End Sub


End Class
