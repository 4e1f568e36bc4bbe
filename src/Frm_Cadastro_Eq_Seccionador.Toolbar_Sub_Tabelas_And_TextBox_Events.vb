' Handles the toolbar, related-table lookups and text boxes of the Frm_Cadastro_Eq_Seccionador
' form, passing each event to shared routines from the imported libraries. The main record is
' loaded through Localizar, which calls Search. The Save, Exclude and navigation buttons each
' refresh the toolbar afterwards through Rule_Button_Registration_Default. Each related table has
' an id text box, a search button, a registration button and four navigation buttons whose names
' differ only by prefix, so a handler finds the partner control by rewriting the sender's name.
' Localizar clears the shared flag ibln_control_search while it fills controls and sets it again
' afterwards, so the focus and text-change handlers that check it ignore changes made while
' loading. The field idbl_ctrl_ids keeps the id a box held when it got focus, so leaving a box
' only searches when that value changed.
Imports Falcon_Sup
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Rel


'-----------------------------------------------------------------------------------
' Equipamento - Seccionador - Cadastro
'-----------------------------------------------------------------------------------

Partial Public Class Frm_Cadastro_Eq_Seccionador
    Inherits System.Windows.Forms.Form

#Region "Generics Atributes"

#End Region

#Region "Button Manager"

    ''' <summary>
    ''' The shared toolbar rule runs first with the button's caption. The branch below reads
    ''' sender.Text only after that call, so whatever caption the rule leaves on the button decides
    ''' whether the form prepares a new record or returns focus to Txt_Id.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The caption is lower-cased and its "&" marker removed before comparing with CO_Rule_New,
        ' so "&Novo" compares as "novo"; a match needs CO_Rule_New to be lower case with no "&".
        ' When the text differs, ibln_ctrl_new is set and Initialize_Value_Default fills the
        ' defaults before focus moves to the description.
        If Not sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then
            ibln_ctrl_new = True
            Initialize_Value_Default()

            ' Focus is guarded by Enabled because a disabled control cannot take focus.
            If Me.Txt_Descricao.Enabled Then Me.Txt_Descricao.Focus()
        Else
            ' In the other branch focus goes back to Txt_Id, again only when it is enabled;
            ' Localizar disables it whenever istr_criterion_owner is not blank.
            If Me.Txt_Id.Enabled Then Me.Txt_Id.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' -1 means Save has not run yet. Only the results 1 and 2 are acted on below; any other
        ' value leaves the form as Save left it.
        Dim lint_return As Integer = -1
        ' Non-numeric id text becomes 0, so "" or "abc" gives 0 and "15" gives 15. This value is
        ' read before Save and is the id later handed to Save_Reactivate. IIf evaluates both
        ' branches, which does no harm here because both are plain values.
        Dim ldbl_Id As Double = IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)

        ' Both consistency checks run before Save, and each ends the click when it fails, so
        ' nothing is written while Txt_Id_Un_Transformador and Txt_Id_Alimentador fail
        ' IsValid_Disconnector_Feeder. When both checks would fail, only the first message is
        ' shown.
        If Not IsValid_Disconnector_Feeder(Me.Txt_Id_Un_Transformador, Me.Txt_Id_Alimentador) Then
            MessageBox.Show(Message_Disconnector_Feeder,
                            Clas_Main.Default_MessageBox_System,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The feeder and substation ids are checked only after the first check passed, and like it
        ' this returns before Save when it fails.
        If Not IsValid_Feeder_Substation(Me.Txt_Id_Alimentador, Me.Txt_Id_Subestacao) Then
            MessageBox.Show(Message_Feeder_Substation,
                            Clas_Main.Default_MessageBox_System,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Save works on the whole form and returns a status code: 1 is handled as success and 2 as
        ' an existing but deactivated record. The remaining arguments are fixed for this form.
        lint_return = Save(Me, istr_table_name, ldbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If lint_return = 1 Then

            ' Sending values back to the calling form needs an owner and a positive id in Txt_Id.
            ' Txt_Id is read again here rather than using ldbl_Id, so the id the form shows after
            ' Save is the one passed on.
            If Not Me.Owner Is Nothing Then
                If IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0) > 0 Then

                    ' The owner is recognised by comparing its Name with the type name of
                    ' Frm_Movimento_Eq_Seccionador_Dmv, so the match holds only while that form's
                    ' Name property equals its class name.
                    If Me.Owner.Name = GetType(Frm_Movimento_Eq_Seccionador_Dmv).Name Then
                        ' Ids go through Set_Value_Field_Id and texts through
                        ' Set_Value_Field_Value_String, each addressed by control name on the
                        ' owner. A Un_Seccionador id that is not numeric is sent as 0.
                        Set_Value_Field_Id(Me.Owner, "Txt_Id_Eq_Seccionador", Me.Txt_Id.Text)
                        Set_Value_Field_Id(Me.Owner, "Txt_Id_Un_Seccionador", IIf(IsNumeric(Me.Txt_Id_Un_Seccionador.Text), Me.Txt_Id_Un_Seccionador.Text, 0))
                        Set_Value_Field_Value_String(Me.Owner, "Txt_In_Un_Seccionador", Me.Txt_In_Un_Seccionador.Text)
                        Set_Value_Field_Value_String(Me.Owner, "Txt_Ds_Un_Seccionador", Me.Txt_Ds_Un_Seccionador.Text)

                        ' CallByName invokes, late-bound, the owner method whose name is held in
                        ' CO_Method_Search_Default_Sub_Tables, passing the saved id as Double and
                        ' the table name. If the owner has no such public method, the call throws
                        ' at run time. CDbl cannot fail here because the enclosing test already
                        ' required a numeric id above 0.
                        CallByName(Me.Owner, Clas_Objetos.CO_Method_Search_Default_Sub_Tables, CallType.Method, CDbl(Me.Txt_Id.Text), istr_table_name)
                    End If
                End If
            End If

            ' The toolbar is reset with the Save caption after every successful save, whether or
            ' not an owner was updated.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

            ' The owner test is repeated outside the id check. When the form was opened from
            ' Frm_Movimento_Eq_Seccionador_Dmv, it closes itself after a successful save by
            ' clicking its own Fechar button, even when the id check above did not pass.
            If Me.Owner IsNot Nothing AndAlso Me.Owner.Name = GetType(Frm_Movimento_Eq_Seccionador_Dmv).Name Then
                Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            End If

        ElseIf lint_return = 2 Then
            ' The question's default is the second button (No), so pressing Enter leaves the
            ' deactivated record unchanged.
            If MessageBox.Show("Este registro está desativado." & vbNewLine &
                               "Deseja reativar este registro?",
                               Clas_Main.Default_MessageBox_System,
                               MessageBoxButtons.YesNo,
                               MessageBoxIcon.Question,
                               MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                ' Reactivation receives the table name in a one-element array and the id read
                ' before Save. The toolbar is refreshed only when Save_Reactivate reports success;
                ' answering No changes nothing.
                If Save_Reactivate(New String() {istr_table_name}, ldbl_Id, "", "") Then
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' Exclude gets the current id, or 0 when the text is not numeric, and returns a Boolean;
        ' the toolbar moves to its post-delete state only when it returns True.
        If Exclude(Me, istr_table_name, IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), "", "", True) Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves the search button and the four navigation buttons, telling them apart by
    ''' whether the button's lower-cased Name contains one of the CO_Btn_Manager constants. The
    ''' tests run in order and the first match wins, so a name containing two constants takes the
    ''' earlier branch; a name matching none does nothing.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
                                                                                                Tsp_Barra_Opcoes_Tsb_Localizar.Click,
                                                                                                Tsp_Barra_Opcoes_Tsb_Anterior.Click,
                                                                                                Tsp_Barra_Opcoes_Tsb_Proximo.Click,
                                                                                                Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        ' sender is typed Object, so Name is resolved late-bound at run time.
        Dim lstr_name_button As String = sender.Name.ToString.ToLower

        If lstr_name_button.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            ' Opens Clas_Pesquisa's dynamic search on istr_table_name, filtered by
            ' istr_criterion_owner, passing this form and the method name held in
            ' CO_Method_Search_Default.
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_table_name, istr_criterion_owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf lstr_name_button.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next starts from the current id, or from 0 when the id text is not numeric.
            Localizar(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)
        ElseIf lstr_name_button.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            ' Previous falls back to 1 instead of 0 when the id text is not numeric, so with an
            ' empty box it navigates from 1.
            Localizar(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)
        ElseIf lstr_name_button.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last ignore the current id and pass 0; the direction constant alone picks
            ' the record.
            Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf lstr_name_button.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If

        lstr_name_button = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the listing of istr_table_name from the BD_Falcon connection of
        ' Clas_Main.Integracao; the listing does not depend on the record shown.
        mod_Impressao.Imprimir_Listagem_Cadastros(Me, Clas_Main.Integracao.BD_Falcon, istr_table_name, "", False)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' The numeric test comes first, so the implicit string-to-number comparison below never
        ' sees non-numeric text. Ids of 0 or less are ignored, so a record not yet saved cannot be
        ' marked as the default.
        If IsNumeric(Me.Txt_Id.Text) Then
            If Me.Txt_Id.Text > 0 Then
                Set_Default_Registry(istr_table_name, Me.Txt_Id.Text, "", "")
            End If
        End If
    End Sub

#End Region

#Region "Tool Strip"

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit view for the current record, using id 0 when Txt_Id is not numeric.
        Visualize_Audit(Me, istr_table_name, IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), "")
    End Sub

#End Region

#Region "Sub Tables"

    ''' <summary>
    ''' One handler serves every related-table search button. It is Public, so late-bound calls by
    ''' name, such as those CallByName makes, can reach it.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Regiao.Click,
                                                                                             Btn_Localiza_Material_Almox.Click,
                                                                                             Btn_Localiza_Tipo_Instalacao.Click,
                                                                                             Btn_Localiza_Tipo_Controle.Click,
                                                                                             Btn_Localiza_Un_Regulador.Click,
                                                                                             Btn_Localiza_Un_Compensador_Reativo.Click,
                                                                                             Btn_Localiza_Un_Transformador.Click,
                                                                                             Btn_Localiza_Tipo_Local_Eq_Seccionador.Click,
                                                                                             Btn_Localiza_Tipo_Capacidade_Interrupcao.Click,
                                                                                             Btn_Localiza_Tipo_Fases_Polos.Click,
                                                                                             Btn_Localiza_Tipo_Seccionador.Click,
                                                                                             Btn_Localiza_Distribuidora.Click,
                                                                                             Btn_Localiza_Subestacao.Click,
                                                                                             Btn_Localiza_Proprietario.Click,
                                                                                             Btn_Localiza_Alimentador.Click,
                                                                                             Btn_Localiza_Fabricante.Click,
                                                                                             Btn_Localiza_Conjunto_Eletrico.Click,
                                                                                             Btn_Localiza_Tipo_Classe_Tensao.Click,
                                                                                             Btn_Localiza_Tipo_Meio_Isolante.Click,
                                                                                             Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Click,
                                                                                             Btn_Localiza_Tipo_Corrente.Click,
                                                                                             Btn_Localiza_Interrupcao_Assimetrica.Click,
                                                                                             Btn_Localiza_Tipo_Fase_Conexao.Click,
                                                                                             Btn_Localiza_Posicao_Eq_Seccionador.Click,
                                                                                             Btn_Localiza_Situacao_Eq_Seccionador.Click,
                                                                                             Btn_Localiza_Relacao_Corrente.Click,
                                                                                             Btn_Localiza_Tipo_Eq_Seccionador.Click,
                                                                                             Btn_Localiza_Un_Seccionador.Click

        ' Get_Criterion_Eq_Disconnector_Search_Sub_Tables builds the criterion for the clicked
        ' button, so each related table is searched with the restriction this form derives for it.
        ' The button's Name is passed as well, to identify the table and its fields.
        Clas_Objetos.Search_Sub_Table_Click(Me, sender, Get_Criterion_Eq_Disconnector_Search_Sub_Tables(Me, sender), Clas_Main.Integracao.BD_Falcon, sender.Name, True)
    End Sub

    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Regiao.Click,
                                                                                          Btn_Cadastro_Tipo_Instalacao.Click,
                                                                                          Btn_Cadastro_Tipo_Controle.Click,
                                                                                          Btn_Cadastro_Un_Regulador.Click,
                                                                                          Btn_Cadastro_Un_Compensador_Reativo.Click,
                                                                                          Btn_Cadastro_Un_Transformador.Click,
                                                                                          Btn_Cadastro_Tipo_Local_Eq_Seccionador.Click,
                                                                                          Btn_Cadastro_Tipo_Capacidade_Interrupcao.Click,
                                                                                          Btn_Cadastro_Tipo_Fases_Polos.Click,
                                                                                          Btn_Cadastro_Tipo_Seccionador.Click,
                                                                                          Btn_Cadastro_Distribuidora.Click,
                                                                                          Btn_Cadastro_Subestacao.Click,
                                                                                          Btn_Cadastro_Proprietario.Click,
                                                                                          Btn_Cadastro_Alimentador.Click,
                                                                                          Btn_Cadastro_Fabricante.Click,
                                                                                          Btn_Cadastro_Conjunto_Eletrico.Click,
                                                                                          Btn_Cadastro_Tipo_Classe_Tensao.Click,
                                                                                          Btn_Cadastro_Tipo_Meio_Isolante.Click,
                                                                                          Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Click,
                                                                                          Btn_Cadastro_Tipo_Corrente.Click,
                                                                                          Btn_Cadastro_Interrupcao_Assimetrica.Click,
                                                                                          Btn_Cadastro_Tipo_Fase_Conexao.Click,
                                                                                          Btn_Cadastro_Posicao_Eq_Seccionador.Click,
                                                                                          Btn_Cadastro_Situacao_Eq_Seccionador.Click,
                                                                                          Btn_Cadastro_Relacao_Corrente.Click,
                                                                                          Btn_Cadastro_Tipo_Eq_Seccionador.Click,
                                                                                          Btn_Cadastro_Un_Seccionador.Click

        ' The Call_Forms object carries the id and context that Call_Form hands to the
        ' registration form it opens.
        Dim lcls_button_Cad As New Call_Forms
        Dim lcls_button_Des As TextBox = Nothing
        ' The id box is found by replacing CO_Button_Registration with CO_TextBox_Id in the button
        ' name, searching nested containers too. Each registration button and its id box must
        ' therefore share the same name apart from that prefix. When several controls match, the
        ' last TextBox in the result is used.
        Dim lctrl_fields() As Control = Me.Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)

        For Each lcor_Search In lctrl_fields
            Dim lfrm_search As TextBox = lcor_Search

            If TypeOf lcor_Search Is TextBox Then
                lcls_button_Des = lfrm_search
            End If
        Next

        ' The related record's id is passed, or 0 when the box is not numeric, so an empty box
        ' opens the registration form with id 0.
        lcls_button_Cad.Id = IIf(IsNumeric(lcls_button_Des.Text), lcls_button_Des.Text, 0)

        ' Only the Un_Seccionador registration button also passes the project, Pat, movement item
        ' type and movement date from icls_Parameters_Forms. The button name is lower-cased before
        ' the test, so CO_Table_Un_Seccionador must be lower case to match.
        If sender.Name.ToString.ToLower.Contains(Clas_Objetos.CO_Table_Un_Seccionador) Then
            lcls_button_Cad.Id_Project = icls_Parameters_Forms.Id_Project
            lcls_button_Cad.Sg_Project = icls_Parameters_Forms.Sg_Project
            lcls_button_Cad.Ds_Project = icls_Parameters_Forms.Ds_Project
            lcls_button_Cad.Id_Pat = icls_Parameters_Forms.Id_Pat
            lcls_button_Cad.Ds_Pat = icls_Parameters_Forms.Ds_Pat
            lcls_button_Cad.Id_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Id_Tipo_Prj_Movto_Item
            lcls_button_Cad.Sg_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item
            lcls_button_Cad.Ds_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item
            lcls_button_Cad.Dt_Movimento = icls_Parameters_Forms.Dt_Movimento
        End If

        ' The same criterion the search buttons use is passed as Criterion_Owner, so the opened
        ' form is restricted in the same way.
        lcls_button_Cad.Criterion_Owner = Get_Criterion_Eq_Disconnector_Search_Sub_Tables(Me, sender)

        Call_Form(Me, sender, lcls_button_Cad)
    End Sub

    ''' <summary>
    ''' One handler serves the first, previous, next and last buttons of every related table; the
    ''' table, its fields and the direction all come from the sender's Name.
    ''' </summary>
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Pri_Regiao.Click,
                                                                                           Btn_Reg_Ant_Regiao.Click,
                                                                                           Btn_Reg_Prox_Regiao.Click,
                                                                                           Btn_Reg_Ult_Regiao.Click,
                                                                                           Btn_Reg_Ult_Material_Almox.Click,
                                                                                           Btn_Reg_Pri_Material_Almox.Click,
                                                                                           Btn_Reg_Prox_Material_Almox.Click,
                                                                                           Btn_Reg_Ant_Material_Almox.Click,
                                                                                           Btn_Reg_Ult_Tipo_Instalacao.Click,
                                                                                           Btn_Reg_Pri_Tipo_Instalacao.Click,
                                                                                           Btn_Reg_Prox_Tipo_Instalacao.Click,
                                                                                           Btn_Reg_Ant_Tipo_Instalacao.Click,
                                                                                           Btn_Reg_Ult_Tipo_Controle.Click,
                                                                                           Btn_Reg_Pri_Tipo_Controle.Click,
                                                                                           Btn_Reg_Prox_Tipo_Controle.Click,
                                                                                           Btn_Reg_Ant_Tipo_Controle.Click,
                                                                                           Btn_Reg_Ult_Un_Regulador.Click,
                                                                                           Btn_Reg_Pri_Un_Regulador.Click,
                                                                                           Btn_Reg_Prox_Un_Regulador.Click,
                                                                                           Btn_Reg_Ant_Un_Regulador.Click,
                                                                                           Btn_Reg_Ult_Un_Compensador_Reativo.Click,
                                                                                           Btn_Reg_Pri_Un_Compensador_Reativo.Click,
                                                                                           Btn_Reg_Prox_Un_Compensador_Reativo.Click,
                                                                                           Btn_Reg_Ant_Un_Compensador_Reativo.Click,
                                                                                           Btn_Reg_Ult_Un_Transformador.Click,
                                                                                           Btn_Reg_Pri_Un_Transformador.Click,
                                                                                           Btn_Reg_Prox_Un_Transformador.Click,
                                                                                           Btn_Reg_Ant_Un_Transformador.Click,
                                                                                           Btn_Reg_Ult_Tipo_Local_Eq_Seccionador.Click,
                                                                                           Btn_Reg_Pri_Tipo_Local_Eq_Seccionador.Click,
                                                                                           Btn_Reg_Prox_Tipo_Local_Eq_Seccionador.Click,
                                                                                           Btn_Reg_Ant_Tipo_Local_Eq_Seccionador.Click,
                                                                                           Btn_Reg_Ult_Tipo_Capacidade_Interrupcao.Click,
                                                                                           Btn_Reg_Pri_Tipo_Capacidade_Interrupcao.Click,
                                                                                           Btn_Reg_Prox_Tipo_Capacidade_Interrupcao.Click,
                                                                                           Btn_Reg_Ant_Tipo_Capacidade_Interrupcao.Click,
                                                                                           Btn_Reg_Ult_Tipo_Fases_Polos.Click,
                                                                                           Btn_Reg_Pri_Tipo_Fases_Polos.Click,
                                                                                           Btn_Reg_Prox_Tipo_Fases_Polos.Click,
                                                                                           Btn_Reg_Ant_Tipo_Fases_Polos.Click,
                                                                                           Btn_Reg_Ult_Tipo_Seccionador.Click,
                                                                                           Btn_Reg_Pri_Tipo_Seccionador.Click,
                                                                                           Btn_Reg_Prox_Tipo_Seccionador.Click,
                                                                                           Btn_Reg_Ant_Tipo_Seccionador.Click,
                                                                                           Btn_Reg_Ult_Distribuidora.Click,
                                                                                           Btn_Reg_Prox_Distribuidora.Click,
                                                                                           Btn_Reg_Ant_Distribuidora.Click,
                                                                                           Btn_Reg_Pri_Distribuidora.Click,
                                                                                           Btn_Reg_Ult_Subestacao.Click,
                                                                                           Btn_Reg_Pri_Subestacao.Click,
                                                                                           Btn_Reg_Prox_Subestacao.Click,
                                                                                           Btn_Reg_Ant_Subestacao.Click,
                                                                                           Btn_Reg_Ult_Proprietario.Click,
                                                                                           Btn_Reg_Pri_Proprietario.Click,
                                                                                           Btn_Reg_Prox_Proprietario.Click,
                                                                                           Btn_Reg_Ant_Proprietario.Click,
                                                                                           Btn_Reg_Ult_Alimentador.Click,
                                                                                           Btn_Reg_Pri_Alimentador.Click,
                                                                                           Btn_Reg_Prox_Alimentador.Click,
                                                                                           Btn_Reg_Ant_Alimentador.Click,
                                                                                           Btn_Reg_Ult_Fabricante.Click,
                                                                                           Btn_Reg_Pri_Fabricante.Click,
                                                                                           Btn_Reg_Prox_Fabricante.Click,
                                                                                           Btn_Reg_Ant_Fabricante.Click,
                                                                                           Btn_Reg_Ult_Conjunto_Eletrico.Click,
                                                                                           Btn_Reg_Pri_Conjunto_Eletrico.Click,
                                                                                           Btn_Reg_Prox_Conjunto_Eletrico.Click,
                                                                                           Btn_Reg_Ant_Conjunto_Eletrico.Click,
                                                                                           Btn_Reg_Pri_Tipo_Classe_Tensao.Click,
                                                                                           Btn_Reg_Ult_Tipo_Classe_Tensao.Click,
                                                                                           Btn_Reg_Prox_Tipo_Classe_Tensao.Click,
                                                                                           Btn_Reg_Ant_Tipo_Classe_Tensao.Click,
                                                                                           Btn_Reg_Pri_Tipo_Meio_Isolante.Click,
                                                                                           Btn_Reg_Ult_Tipo_Meio_Isolante.Click,
                                                                                           Btn_Reg_Prox_Tipo_Meio_Isolante.Click,
                                                                                           Btn_Reg_Ant_Tipo_Meio_Isolante.Click,
                                                                                           Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Click,
                                                                                           Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Click,
                                                                                           Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Click,
                                                                                           Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Click,
                                                                                           Btn_Reg_Pri_Tipo_Corrente.Click,
                                                                                           Btn_Reg_Ult_Tipo_Corrente.Click,
                                                                                           Btn_Reg_Prox_Tipo_Corrente.Click,
                                                                                           Btn_Reg_Ant_Tipo_Corrente.Click,
                                                                                           Btn_Reg_Pri_Interrupcao_Assimetrica.Click,
                                                                                           Btn_Reg_Ult_Interrupcao_Assimetrica.Click,
                                                                                           Btn_Reg_Prox_Interrupcao_Assimetrica.Click,
                                                                                           Btn_Reg_Ant_Interrupcao_Assimetrica.Click,
                                                                                           Btn_Reg_Pri_Tipo_Fase_Conexao.Click,
                                                                                           Btn_Reg_Ult_Tipo_Fase_Conexao.Click,
                                                                                           Btn_Reg_Prox_Tipo_Fase_Conexao.Click,
                                                                                           Btn_Reg_Ant_Tipo_Fase_Conexao.Click,
                                                                                           Btn_Reg_Pri_Posicao_Eq_Seccionador.Click,
                                                                                           Btn_Reg_Ult_Posicao_Eq_Seccionador.Click,
                                                                                           Btn_Reg_Prox_Posicao_Eq_Seccionador.Click,
                                                                                           Btn_Reg_Ant_Posicao_Eq_Seccionador.Click,
                                                                                           Btn_Reg_Pri_Situacao_Eq_Seccionador.Click,
                                                                                           Btn_Reg_Ult_Situacao_Eq_Seccionador.Click,
                                                                                           Btn_Reg_Prox_Situacao_Eq_Seccionador.Click,
                                                                                           Btn_Reg_Ant_Situacao_Eq_Seccionador.Click,
                                                                                           Btn_Reg_Pri_Relacao_Corrente.Click,
                                                                                           Btn_Reg_Ult_Relacao_Corrente.Click,
                                                                                           Btn_Reg_Prox_Relacao_Corrente.Click,
                                                                                           Btn_Reg_Ant_Relacao_Corrente.Click,
                                                                                           Btn_Reg_Pri_Tipo_Eq_Seccionador.Click,
                                                                                           Btn_Reg_Ult_Tipo_Eq_Seccionador.Click,
                                                                                           Btn_Reg_Prox_Tipo_Eq_Seccionador.Click,
                                                                                           Btn_Reg_Ant_Tipo_Eq_Seccionador.Click,
                                                                                           Btn_Reg_Pri_Un_Seccionador.Click,
                                                                                           Btn_Reg_Ult_Un_Seccionador.Click,
                                                                                           Btn_Reg_Prox_Un_Seccionador.Click,
                                                                                           Btn_Reg_Ant_Un_Seccionador.Click

        ' Normalize_Table_Name_Special turns the button name into the table name used for the
        ' second field filter and for the Un_Seccionador test at the end.
        Dim lstr_Table_Name As String = Normalize_Table_Name_Special(sender.Name)

        ' The first pass gathers fields with the third flag True and no name filter, and navigates
        ' with both criteria empty.
        Dim larr_controls_fields() As Control = Get_Control_Fields_Sub_Tables(Me, sender.name, True, "",
                                                                              True, True, False, False, "")

        ' Both criteria stay empty for the first pass and are filled only for the second.
        Dim lstr_criterion As String = ""
        Dim lstr_criterion_oblig As String = ""

        'Navegar subtabelas
        Navigate_Sub_Tables(sender, larr_controls_fields, lstr_criterion, lstr_criterion_oblig, Me)

        'Verificação de regra
        larr_controls_fields = Get_Control_Fields_Sub_Tables(Me, sender.name, False, "",
                                                                  True, True, True, False,
                                                                  CO_TextBox_Id & "_" & lstr_Table_Name)

        ' For the second pass, fields are narrowed to the box named CO_TextBox_Id & "_" & table
        ' name (for table name T, CO_TextBox_Id followed by "_T"). The criterion becomes the one
        ' this form builds for the sender, and the obligatory criterion is reset to empty.
        lstr_criterion = Get_Criterion_Eq_Disconnector_Search_Sub_Tables(Me, sender)
        lstr_criterion_oblig = ""

        ' The second Navigate_Sub_Tables call runs with the narrowed fields and the form's
        ' criterion, after the unrestricted first pass.
        Navigate_Sub_Tables(sender, larr_controls_fields, lstr_criterion, lstr_criterion_oblig, Me)

        ' The table name is lower-cased before comparing, so CO_Table_Un_Seccionador must be lower
        ' case. On a match, Search_Fields_Un_Disconnector also runs, a lookup the other tables do
        ' not get.
        If lstr_Table_Name.ToLower = CO_Table_Un_Seccionador Then
            Search_Fields_Un_Disconnector()
        End If

    End Sub

    ''' <summary>
    ''' Leaving a related id box looks up the typed record. Nothing happens while
    ''' ibln_control_search is False, which Localizar ensures while loading, so filling these boxes
    ''' from the database does not start lookups.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Un_Seccionador.LostFocus,
                                                                                           Txt_Id_Tipo_Eq_Seccionador.LostFocus,
                                                                                           Txt_Id_Relacao_Corrente.LostFocus,
                                                                                           Txt_Id_Situacao_Eq_Seccionador.LostFocus,
                                                                                           Txt_Id_Posicao_Eq_Seccionador.LostFocus,
                                                                                           Txt_Id_Tipo_Fase_Conexao.LostFocus,
                                                                                           Txt_Id_Interrupcao_Assimetrica.LostFocus,
                                                                                           Txt_Id_Tipo_Corrente.LostFocus,
                                                                                           Txt_Id_Tipo_Capacidade_Elo_Fusivel.LostFocus,
                                                                                           Txt_Id_Tipo_Meio_Isolante.LostFocus,
                                                                                           Txt_Id_Tipo_Classe_Tensao.LostFocus,
                                                                                           Txt_Id_Conjunto_Eletrico.LostFocus,
                                                                                           Txt_Id_Fabricante.LostFocus,
                                                                                           Txt_Id_Alimentador.LostFocus,
                                                                                           Txt_Id_Proprietario.LostFocus,
                                                                                           Txt_Id_Subestacao.LostFocus,
                                                                                           Txt_Id_Distribuidora.LostFocus,
                                                                                           Txt_Id_Tipo_Seccionador.LostFocus,
                                                                                           Txt_Id_Tipo_Fases_Polos.LostFocus,
                                                                                           Txt_Id_Tipo_Capacidade_Interrupcao.LostFocus,
                                                                                           Txt_Id_Tipo_Local_Eq_Seccionador.LostFocus,
                                                                                           Txt_Id_Un_Transformador.LostFocus,
                                                                                           Txt_Id_Un_Compensador_Reativo.LostFocus,
                                                                                           Txt_Id_Un_Regulador.LostFocus,
                                                                                           Txt_Id_Tipo_Controle.LostFocus,
                                                                                           Txt_Id_Tipo_Instalacao.LostFocus,
                                                                                           Txt_Id_Material_Almox.LostFocus,
                                                                                           Txt_Id_Regiao.LostFocus

        If ibln_control_search Then
            ' With sender is late-bound, so ReadOnly, Text and Name are resolved at run time on
            ' whatever control raised the event.
            With sender
                ' For an editable box, the lookup runs only when the text is numeric, above 0 and
                ' different from idbl_ctrl_ids. For example, focusing a box holding "12" stores
                ' 12: leaving it at "12" does nothing, changing it to "15" searches for 15, and
                ' "0", "" or "abc" do nothing.
                If Not .ReadOnly Then
                    If IIf(IsNumeric(.Text), .Text, 0) > 0 Then
                        If Not idbl_ctrl_ids = .Text Then
                            ' Search_Sub_Table_LostFocus gets the fields of this box's related
                            ' table, selected by the box's own Name.
                            Search_Sub_Table_LostFocus(Me, sender,
                                                       Get_Control_Fields_Sub_Tables(Me, .name, True, "",
                                                                                     True, True, True, False,
                                                                                     .Name), "", "")
                        End If
                    End If
                Else
                    ' A read-only box instead has its related fields cleared by Fields_Clear each
                    ' time it loses focus.
                    Call Fields_Clear(Me, sender)
                End If
            End With
        End If

    End Sub

    ''' <summary>
    ''' Pressing F3 in a related id box acts like clicking that table's search button.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Un_Seccionador.KeyDown,
                                                                                       Txt_Id_Tipo_Eq_Seccionador.KeyDown,
                                                                                       Txt_Id_Relacao_Corrente.KeyDown,
                                                                                       Txt_Id_Situacao_Eq_Seccionador.KeyDown,
                                                                                       Txt_Id_Posicao_Eq_Seccionador.KeyDown,
                                                                                       Txt_Id_Tipo_Fase_Conexao.KeyDown,
                                                                                       Txt_Id_Interrupcao_Assimetrica.KeyDown,
                                                                                       Txt_Id_Tipo_Corrente.KeyDown,
                                                                                       Txt_Id_Tipo_Capacidade_Elo_Fusivel.KeyDown,
                                                                                       Txt_Id_Tipo_Meio_Isolante.KeyDown,
                                                                                       Txt_Id_Tipo_Classe_Tensao.KeyDown,
                                                                                       Txt_Id_Conjunto_Eletrico.KeyDown,
                                                                                       Txt_Id_Fabricante.KeyDown,
                                                                                       Txt_Id_Alimentador.KeyDown,
                                                                                       Txt_Id_Proprietario.KeyDown,
                                                                                       Txt_Id_Subestacao.KeyDown,
                                                                                       Txt_Id_Distribuidora.KeyDown,
                                                                                       Txt_Id_Tipo_Seccionador.KeyDown,
                                                                                       Txt_Id_Tipo_Fases_Polos.KeyDown,
                                                                                       Txt_Id_Tipo_Capacidade_Interrupcao.KeyDown,
                                                                                       Txt_Id_Tipo_Local_Eq_Seccionador.KeyDown,
                                                                                       Txt_Id_Un_Transformador.KeyDown,
                                                                                       Txt_Id_Un_Compensador_Reativo.KeyDown,
                                                                                       Txt_Id_Un_Regulador.KeyDown,
                                                                                       Txt_Id_Tipo_Controle.KeyDown,
                                                                                       Txt_Id_Tipo_Instalacao.KeyDown,
                                                                                       Txt_Id_Material_Almox.KeyDown,
                                                                                       Txt_Id_Regiao.KeyDown

        Dim lbtn_Des_Seek As Button = Nothing

        If e.KeyCode = Keys.F3 Then
            ' SuppressKeyPress stops the key from reaching the text box, so no KeyPress is raised
            ' for it.
            e.SuppressKeyPress = True

            ' The matching button is found by replacing CO_TextBox_Id with CO_Button_Search in the
            ' box's name, searching nested containers; the last Button in the result is kept.
            Dim lctrl_fields() As Control = Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id,
                                                                                          CO_Button_Search), True)

            For Each lcor_Search In lctrl_fields
                Dim lfrm_search As Button = lcor_Search

                If TypeOf lcor_Search Is Button Then
                    lbtn_Des_Seek = lfrm_search
                End If
            Next
            ' The method named by CO_Method_Button_Search_Sub_Tables is called on this form by
            ' name, with the found button as sender and the KeyEventArgs as e, so the receiving
            ' handler sees the button rather than the text box.
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, lbtn_Des_Seek, e)
        End If
    End Sub

#End Region

#Region "Text Box"

    ''' <summary>
    ''' Leaving the main id box loads that record through Localizar, but only when the id is
    ''' numeric, above 0 and different from the value stored at GotFocus. The ibln_control_search
    ''' test keeps this quiet while Localizar itself fills the form.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then

            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then

                If Not idbl_ctrl_ids = sender.text Then
                    Localizar(sender.Text, "")
                End If
            Else
                ' An empty or whitespace-only box is set to "0"; other text that is not a positive
                ' number, such as "-3" or "abc", is left as typed.
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by the main id box and every related id box. The text is selected so typing replaces
    ''' it, and idbl_ctrl_ids records the value, or 0 when it is not numeric. The one field serves
    ''' all these boxes because each LostFocus handler compares against the value stored when that
    ''' same box got focus.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus,
                                                                           Txt_Id_Un_Seccionador.GotFocus,
                                                                           Txt_Id_Tipo_Eq_Seccionador.GotFocus,
                                                                           Txt_Id_Relacao_Corrente.GotFocus,
                                                                           Txt_Id_Situacao_Eq_Seccionador.GotFocus,
                                                                           Txt_Id_Posicao_Eq_Seccionador.GotFocus,
                                                                           Txt_Id_Tipo_Fase_Conexao.GotFocus,
                                                                           Txt_Id_Interrupcao_Assimetrica.GotFocus,
                                                                           Txt_Id_Tipo_Corrente.GotFocus,
                                                                           Txt_Id_Tipo_Capacidade_Elo_Fusivel.GotFocus,
                                                                           Txt_Id_Tipo_Meio_Isolante.GotFocus,
                                                                           Txt_Id_Tipo_Classe_Tensao.GotFocus,
                                                                           Txt_Id_Conjunto_Eletrico.GotFocus,
                                                                           Txt_Id_Fabricante.GotFocus,
                                                                           Txt_Id_Alimentador.GotFocus,
                                                                           Txt_Id_Proprietario.GotFocus,
                                                                           Txt_Id_Subestacao.GotFocus,
                                                                           Txt_Id_Distribuidora.GotFocus,
                                                                           Txt_Id_Tipo_Seccionador.GotFocus,
                                                                           Txt_Id_Tipo_Fases_Polos.GotFocus,
                                                                           Txt_Id_Tipo_Capacidade_Interrupcao.GotFocus,
                                                                           Txt_Id_Tipo_Local_Eq_Seccionador.GotFocus,
                                                                           Txt_Id_Un_Transformador.GotFocus,
                                                                           Txt_Id_Un_Compensador_Reativo.GotFocus,
                                                                           Txt_Id_Un_Regulador.GotFocus,
                                                                           Txt_Id_Tipo_Controle.GotFocus,
                                                                           Txt_Id_Tipo_Instalacao.GotFocus,
                                                                           Txt_Id_Material_Almox.GotFocus,
                                                                           Txt_Id_Regiao.GotFocus

        If ibln_control_search Then
            sender.SelectAll()

            idbl_ctrl_ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    ''' <summary>
    ''' Limits the id boxes, and also Txt_Qt_Fases, to integer input through Integer_Only. e.KeyChar
    ''' is passed as an argument; if Integer_Only takes it ByRef, VB writes the changed character
    ''' back into the property after the call.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress,
                                                                                  Txt_Id_Un_Seccionador.KeyPress,
                                                                                  Txt_Id_Tipo_Eq_Seccionador.KeyPress,
                                                                                  Txt_Id_Relacao_Corrente.KeyPress,
                                                                                  Txt_Id_Situacao_Eq_Seccionador.KeyPress,
                                                                                  Txt_Id_Posicao_Eq_Seccionador.KeyPress,
                                                                                  Txt_Id_Tipo_Fase_Conexao.KeyPress,
                                                                                  Txt_Id_Interrupcao_Assimetrica.KeyPress,
                                                                                  Txt_Id_Tipo_Corrente.KeyPress,
                                                                                  Txt_Id_Tipo_Capacidade_Elo_Fusivel.KeyPress,
                                                                                  Txt_Id_Tipo_Meio_Isolante.KeyPress,
                                                                                  Txt_Id_Tipo_Classe_Tensao.KeyPress,
                                                                                  Txt_Id_Conjunto_Eletrico.KeyPress,
                                                                                  Txt_Id_Fabricante.KeyPress,
                                                                                  Txt_Id_Alimentador.KeyPress,
                                                                                  Txt_Id_Proprietario.KeyPress,
                                                                                  Txt_Id_Subestacao.KeyPress,
                                                                                  Txt_Id_Distribuidora.KeyPress,
                                                                                  Txt_Qt_Fases.KeyPress,
                                                                                  Txt_Id_Tipo_Seccionador.KeyPress,
                                                                                  Txt_Id_Tipo_Fases_Polos.KeyPress,
                                                                                  Txt_Id_Tipo_Capacidade_Interrupcao.KeyPress,
                                                                                  Txt_Id_Tipo_Local_Eq_Seccionador.KeyPress,
                                                                                  Txt_Id_Un_Transformador.KeyPress,
                                                                                  Txt_Id_Un_Compensador_Reativo.KeyPress,
                                                                                  Txt_Id_Un_Regulador.KeyPress,
                                                                                  Txt_Id_Tipo_Controle.KeyPress,
                                                                                  Txt_Id_Tipo_Instalacao.KeyPress,
                                                                                  Txt_Id_Material_Almox.KeyPress,
                                                                                  Txt_Id_Regiao.KeyPress
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    ''' <summary>
    ''' F3 in the main id box clicks the Localizar toolbar button, which runs the shared toolbar
    ''' handler above with that button as sender.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True

            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' A change to Txt_Id_Tipo_Fase_Conexao runs Self_Number_Phases. While loading, the flag is
    ''' off, so Localizar calls Self_Number_Phases itself once a record is found.
    ''' </summary>
    Private Sub Txt_Id_Tipo_Fase_Conexao_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Fase_Conexao.TextChanged
        If ibln_control_search Then Self_Number_Phases()
    End Sub

    ''' <summary>
    ''' A change to any of these three Sg boxes rebuilds the description through Self_Description,
    ''' except while a record is being loaded.
    ''' </summary>
    Private Sub Other_Fields_Description_TextChanged(sender As Object, e As EventArgs) Handles Txt_Sg_Tipo_Eq_Seccionador.TextChanged,
                                                                                               Txt_Sg_Tipo_Fase_Conexao.TextChanged,
                                                                                               Txt_Sg_Tipo_Capacidade_Elo_Fusivel.TextChanged
        If ibln_control_search Then Self_Description()
    End Sub

    ''' <summary>
    ''' Selects the whole text on entry so typing replaces it; this is skipped while loading.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus,
                                                                                Txt_Nr_Serie.GotFocus,
                                                                                Txt_Modelo.GotFocus,
                                                                                Txt_Qt_Fases.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
    End Sub

#End Region

#Region "Text Box - Numeric Format"

    ''' <summary>
    ''' All five value boxes share Decimal_Only with the same limits, 19 and 2, passing the sender
    ''' and the full event args.
    ''' </summary>
    Private Sub Other_Fields_Numeric_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Vl_Interrupcao_Assimetrica.KeyPress,
                                                                                                Txt_Vl_Tipo_Corrente.KeyPress,
                                                                                                Txt_Vl_Tipo_Classe_Tensao.KeyPress,
                                                                                                Txt_Tempo_Religamento.KeyPress,
                                                                                                Txt_Vl_Tipo_Capacidade_Interrupcao.KeyPress
        Decimal_Only(sender, e, 19, 2)
    End Sub

    ''' <summary>
    ''' On leaving, Format_Number_Tag formats the box's value. The GotFocus handler below replaces
    ''' that text with a plain number again, so editing starts from an unformatted value.
    ''' </summary>
    Private Sub Other_Fields_Numeric_LostFocus(sender As Object, e As EventArgs) Handles Txt_Vl_Interrupcao_Assimetrica.LostFocus,
                                                                                         Txt_Vl_Tipo_Corrente.LostFocus,
                                                                                         Txt_Vl_Tipo_Classe_Tensao.LostFocus,
                                                                                         Txt_Tempo_Religamento.LostFocus,
                                                                                         Txt_Vl_Tipo_Capacidade_Interrupcao.LostFocus
        If ibln_control_search Then
            Format_Number_Tag(sender)
        End If
    End Sub

    Private Sub Other_Fields_Numeric_GotFocus(sender As Object, e As EventArgs) Handles Txt_Vl_Interrupcao_Assimetrica.GotFocus,
                                                                                        Txt_Vl_Tipo_Corrente.GotFocus,
                                                                                        Txt_Vl_Tipo_Classe_Tensao.GotFocus,
                                                                                        Txt_Tempo_Religamento.GotFocus,
                                                                                        Txt_Vl_Tipo_Capacidade_Interrupcao.GotFocus
        If ibln_control_search Then

            ' Text that is not numeric becomes 0 before the Double is written back as text, so ""
            ' shows as "0". IsNumeric and CDbl both read the text using the current culture's
            ' number format.
            sender.Text = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))

            ' SelectAll runs after the rewrite so the selection covers the new text.
            sender.SelectAll()
        End If
    End Sub

#End Region

#Region "Combo Box"

    ''' <summary>
    ''' When a positive region id is entered, Txt_Id_Tipo_Instalacao is set from
    ''' Get_Id_Rule_Region_Type_Install for this table and region, then Fill_Fields_Value_Default
    ''' fills that box's related fields. Non-numeric, 0 or negative region ids change nothing. The
    ''' flag stops this from replacing the installation type of a record while Localizar loads it.
    ''' </summary>
    Private Sub Txt_Id_Regiao_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Regiao.TextChanged
        If ibln_control_search Then
            With sender
                If IsNumeric(.Text) Then
                    If .Text > 0 Then
                        Me.Txt_Id_Tipo_Instalacao.Text = Get_Id_Rule_Region_Type_Install(istr_table_name, .Text)
                        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Instalacao,
                                                  Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Instalacao.Name, True, "",
                                                                                True, True, True, False,
                                                                                Me.Txt_Id_Tipo_Instalacao.Name),
                                                  Nothing, "")
                    End If
                End If
            End With
        End If

    End Sub

#End Region

#Region "Search"

    ''' <summary>
    ''' Loads the record with id Id, or moves from it when Navigate_Type names a direction. It is
    ''' the only code in this file that switches ibln_control_search off and on again.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim lint_return As Integer = -1

        ' The flag is turned off before Search so the TextChanged, GotFocus and LostFocus handlers
        ' above ignore the changes Search makes to the controls.
        ibln_control_search = False

        ' The query uses istr_view_name when it is not blank and istr_table_name otherwise, and is
        ' restricted by istr_criterion_owner.
        lint_return = Search(Me, ictrl_Fields_Control_Search,
                             IIf(istr_view_name.Trim.Length = 0, istr_table_name, istr_view_name),
                             Id, istr_criterion_owner, Navigate_Type, "", False)

        ' A result of -1 skips the toolbar update entirely. 1 is treated as found and 0 as not
        ' found, and any value of 0 or more refreshes the toolbar with the Localizar caption.
        If lint_return > -1 Then
            If lint_return = 1 Then
                ' After a hit, idbl_ctrl_ids takes the loaded id, so leaving Txt_Id unchanged does
                ' not load the record again. The phase count is recomputed here because its
                ' TextChanged handler was silenced during the load.
                idbl_ctrl_ids = IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)
                Self_Number_Phases()
            ElseIf lint_return = 0 Then
                ' On a miss, Txt_Id is reset to 0 and focused, but only if it is enabled.
                If Me.Txt_Id.Enabled Then
                    Me.Txt_Id.Text = 0
                    Me.Txt_Id.Focus()
                End If
            End If

            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' A non-blank istr_criterion_owner disables Txt_Id after every search, so while the form
        ' has an owner criterion no other id can be typed.
        If istr_criterion_owner.Trim.Length > 0 Then Me.Txt_Id.Enabled = False

        ' The flag is restored and new-record mode is cleared whatever Search returned, including
        ' -1.
        ibln_control_search = True
        ibln_ctrl_new = False

        ' Both date pickers end up disabled after every search, whatever its result.
        Me.Dtp_Dt_Instalacao.Enabled = False
        Me.Dtp_Dt_Imobilizacao.Enabled = False
    End Sub

#End Region

End Class
