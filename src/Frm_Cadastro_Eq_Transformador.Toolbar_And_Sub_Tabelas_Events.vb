' Handles the toolbar, status bar and lookup-field events of the transformer equipment
' registration form, and sends each action to shared helpers for saving, deleting, navigating,
' printing and looking up related tables. Saving runs a chain of business-rule checks first, and
' only a record that passes all of them reaches Save. When the form was opened from the
' transformer movement form, a successful save copies the new ids back to that owner and closes
' this form. The focus handlers share two pieces of form state: ibln_control_search turns all
' automatic lookups on or off, and idbl_ctrl_ids holds the value an id box had when it gained
' focus. Each GotFocus must run before the matching LostFocus, so that a lookup runs only when the
' value really changed.
Imports System.Data.SqlClient

Imports Falcon_Sup.Clas_Main

Imports Falcon_Rel.mod_Impressao

Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Clas_Mensagens
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Conexao
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa

Partial Public Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

#Region "Ações"

#Region "Barra de botões"
#Region "Principal"
    'Salvar o registro
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' Starts at -1 so that no branch below runs unless Save sets it; only 1 and 2 are handled,
        ' and any other result does nothing.
        Dim lint_save_result As Integer = -1
        ' A blank or non-numeric id becomes 0. For example, an empty Txt_Id gives ldbl_Id = 0,
        ' while "15" gives 15.
        Dim ldbl_Id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        'Regras de negócio:
        If Not IsValid_Transformer_Feeder(Txt_Id_Un_Transformador, Txt_Id_Alimentador) Then
            ' The rules are checked in a fixed order, and only the first failure is reported. The
            ' user fixes one rule at a time, and nothing is saved until every check passes.
            MessageBox.Show(Message_Transformer_Feeder, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not IsValid_Feeder_Substation(Txt_Id_Alimentador, Txt_Id_Subestacao) Then
            ' This check is reached only when the transformer/feeder pair is valid, so it compares
            ' the feeder with the substation.
            MessageBox.Show(Message_Feeder_Substation, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not IsValid_Connection_X_Phase_Connection(Txt_X1.Text & Txt_X2.Text & Txt_X3.Text, Txt_Sg_Tipo_Fase_Conexao_Primaria.Text) Then
            ' Joins the three X text boxes into one string before comparing it with the primary
            ' phase-connection code. For example, "A", "B" and "" give "AB".
            MessageBox.Show(Message_Phase_X_Phase_Connection, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not IsValid_Rule_Phase_Primary_Type_Transformer(IIf(IsNumeric(Txt_Id_Tipo_Transformador.Text), Txt_Id_Tipo_Transformador.Text, 0), IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Primaria.Text), Txt_Id_Tipo_Fase_Conexao_Primaria.Text, 0)) Then
            ' Each id argument falls back to 0 when its box is not numeric, so an empty type box
            ' is still passed to the rule as 0.
            MessageBox.Show(Message_Rule_Phase_Primary_Type_Transformer, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not IsValid_Rule_Phase_Secondary_Type_Transformer(IIf(IsNumeric(Txt_Id_Tipo_Transformador.Text), Txt_Id_Tipo_Transformador.Text, 0), IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Primaria.Text), Txt_Id_Tipo_Fase_Conexao_Primaria.Text, 0), IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Secundaria.Text), Txt_Id_Tipo_Fase_Conexao_Secundaria.Text, 0)) Then
            ' The secondary rule gets the transformer type and the primary connection as well, so
            ' a change to the primary can make this rule fail too.
            MessageBox.Show(Message_Rule_Phase_Secondary_Type_Transformer, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not IsValid_Rule_Phase_Tertiary_Type_Transformer(IIf(IsNumeric(Txt_Id_Tipo_Transformador.Text), Txt_Id_Tipo_Transformador.Text, 0), IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Primaria.Text), Txt_Id_Tipo_Fase_Conexao_Primaria.Text, 0), IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Secundaria.Text), Txt_Id_Tipo_Fase_Conexao_Secundaria.Text, 0), IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Terciaria.Text), Txt_Id_Tipo_Fase_Conexao_Terciaria.Text, 0)) Then
            ' The tertiary rule takes all of the type and connection ids checked above, plus the
            ' tertiary connection.
            MessageBox.Show(Message_Rule_Phase_Tertiary_Type_Transformer, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf IsValid_Eq_Transformador_Nr_Serie_Exists(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Txt_Nr_Serie.Text, IIf(IsNumeric(Txt_Id_Fabricante.Text), Txt_Id_Fabricante.Text, 0)) Then
            ' Unlike the checks above, this one is not negated: if the serial number already
            ' exists for the same manufacturer, the save is blocked. The current id is passed so
            ' the helper can leave this record out of the duplicate search.
            MessageBox.Show(Message_Eq_Transformer_Nr_Serie_Exists, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            '----------------------------
            lint_save_result = Save(Me, istr_table_name, ldbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
            '-----------------------------
            If lint_save_result = 1 Then
                'Caso o salvar tenha sido efetuado com sucesso.

                'Caso tenha sido cadastrada uma tabela a partir da movimentação...
                If Not Owner Is Nothing Then
                    ' Copies values to the owner only when the save left a positive id in Txt_Id.
                    ' If Txt_Id is still 0 or non-numeric, nothing is passed back.
                    If CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double) > 0 Then
                        ' Compares form names, so only the transformer movement form gets the new
                        ' values. Any other owner is left alone.
                        If Owner.Name = GetType(Frm_Movimento_Eq_Transformador_Dmv).Name Then
                            ' Txt_Id has already been checked as numeric and positive, so the
                            ' direct CType here does not fail.
                            Set_Value_Field_Id(Owner, "Txt_Id_Eq_Transformador", CType(Txt_Id.Text, Double))
                            ' A non-numeric unit id is sent to the owner as 0.
                            Set_Value_Field_Id(Owner, "Txt_Id_Un_Transformador", IIf(IsNumeric(Txt_Id_Un_Transformador.Text), Txt_Id_Un_Transformador.Text, 0))
                            ' The unit's code and description text are copied as they are, so the
                            ' owner shows the same unit without searching for it again.
                            Set_Value_Field_Value_String(Owner, "Txt_In_Un_Transformador", Txt_In_Un_Transformador.Text)
                            ' Copies the unit's description the same way, as plain text.
                            Set_Value_Field_Value_String(Owner, "Txt_Ds_Un_Transformador", Txt_Ds_Un_Transformador.Text)
                            ' Calls a method on the owner by its name at run time, passing the new
                            ' id and this table name. The owner must have a public method named by
                            ' CO_Method_Search_Default_Sub_Tables, or the call fails at run time.
                            CallByName(Owner, CO_Method_Search_Default_Sub_Tables, CallType.Method, CType(Txt_Id.Text, Double), istr_table_name)
                        End If
                    End If
                End If

                ' Resets the toolbar state using the Save button's caption as the action key. This
                ' runs for every successful save, whatever the owner.
                Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                ' AndAlso stops Owner.Name from being read when there is no owner.
                If Not Owner Is Nothing AndAlso Owner.Name = GetType(Frm_Movimento_Eq_Transformador_Dmv).Name Then
                    ' Closes this form by clicking its own Close button, after the values have
                    ' been written to the owner.
                    Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                End If
            ElseIf lint_save_result = 2 Then
                ' A result of 2 means the record is deactivated. No is the default button, so
                ' pressing Enter does not reactivate it.
                If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    ' Save_Reactivate takes an array of table names; here it holds just this
                    ' form's table. The toolbar is reset only when reactivation succeeds.
                    If Save_Reactivate({istr_table_name}, ldbl_Id, "", "") Then
                        ' Uses the same reset as a normal save, so after reactivation the toolbar
                        ' looks as it does after a save.
                        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                    End If
                End If
            End If
        End If
    End Sub


    'Excluir Registro
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' Deletes the record whose id is in Txt_Id, or 0 when Txt_Id is not numeric. The toolbar
        ' is reset only when Exclude reports success.
        If Exclude(Me, istr_table_name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            ' Uses the Delete button's caption as the action key, so the toolbar shows its
            ' after-delete state.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub


    'Localizar Registro
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
                                                                                               Tsp_Barra_Opcoes_Tsb_Anterior.Click, _
                                                                                               Tsp_Barra_Opcoes_Tsb_Proximo.Click, _
                                                                                               Tsp_Barra_Opcoes_Tsb_Primeiro.Click, _
                                                                                               Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' The sender is late-bound and its name is lower-cased, so each CO_Btn_Manager_* constant
        ' must be lower case to match. The first branch that matches wins.
        Dim lstr_Btn As String = sender.Name.ToString.ToLower
        'Caso o usuário clique no botão de pesquisa, abre o formulário para consulta
        If lstr_Btn.Contains(CO_Btn_Manager_Search) Then
            ' Opens the dynamic search over this form's table, filtered by istr_criterion_owner.
            ' The chosen record is loaded through the method named by CO_Method_Search_Default.
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_table_name, istr_criterion_owner, "", Nothing, "", SS_All, False, False, False, "")
            'Caso o usuário clique no botão próximo, instancía o próximo regstro da tabela.
        ElseIf lstr_Btn.Contains(CO_Btn_Manager_Next) Then
            ' When the id is not numeric, Next starts from 0.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)
            'Caso o usuário cliquem no botão anterior, instancía o registro anterior da tabela.
        ElseIf lstr_Btn.Contains(CO_Btn_Manager_Previous) Then
            ' When the id is not numeric, Previous starts from 1 instead of 0.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)
            'Caso o usuário clique no botão de primeiro, instancia o primeiro registro da tabela.
        ElseIf lstr_Btn.Contains(CO_Btn_Manager_First) Then
            ' First and Last pass 0 because the direction constant alone picks the record.
            Localizar(0, CO_Navigate_First)
            'Caso o usuário clique no botão de último, instancia o último registro da tabela.
        ElseIf lstr_Btn.Contains(CO_Btn_Manager_Last) Then
            ' Works like First, but with the Last direction constant.
            Localizar(0, CO_Navigate_Last)
        End If
        lstr_Btn = Nothing
    End Sub


    'Imprimir Registro
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the registration listing for this table from the BD_Falcon database, and does not
        ' depend on the current record.
        Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_table_name, "", False)
    End Sub


    'Atualizar Registro
    Private Sub Tsp_Barra_Opcoes_Tsb_Atualizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Atualizar.Click
        ' Reloading needs a saved record. A blank, zero or non-numeric id shows the message below
        ' instead.
        If CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double) > 0 Then
            ' Reloads the current id using the CO_Navigate_Broad mode instead of a step direction.
            Localizar(CType(Txt_Id.Text, Double), CO_Navigate_Broad)
        Else
            ' Only informs the user; the form's contents are not changed.
            MessageBox.Show("Você precisa ter um equipamento transformadora informada!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub


    'Definir como padrão
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Both checks must pass. A non-numeric, zero or negative id does nothing and shows no
        ' message.
        If IsNumeric(Txt_Id.Text) Then
            ' Marks the current record as the default entry for this table.
            If Convert.ToDouble(Txt_Id.Text) > 0 Then Set_Default_Registry(istr_table_name, Convert.ToDouble(Txt_Id.Text), "", "")
        End If
    End Sub


#End Region
#End Region
#Region "Auditoria"
    ''' <summary>
    ''' Double-clicking the status bar opens the audit history of the current record.
    ''' </summary>
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' A non-numeric id sends 0, so the audit viewer opens without a particular record.
        Visualize_Audit(Me, istr_table_name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub
#End Region
#Region "Procedimentos de manutenção adicionais"

#Region "Pesquisa de Sub tabelas"
    ''' <summary>
    ''' One handler serves every lookup button on the form. The button itself tells the shared
    ''' search which table to open and which fields to fill.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Btn_Localiza_Tipo_Potencia_Aparente.Click, _
                Btn_Localiza_Tipo_Ligacao_Ventilacao.Click, _
                Btn_Localiza_Tipo_Ligacao_Interna_Transformador.Click, _
                Btn_Localiza_Situacao_Eq_Transformador.Click, _
                Btn_Localiza_Tipo_Ligacao_Nucleo.Click, _
                Btn_Localiza_Tipo_Ligacao_Transformador.Click, _
                Btn_Localiza_Un_Transformador.Click, _
                Btn_Localiza_Tipo_Fase_Conexao_Terciaria.Click, _
                Btn_Localiza_Tipo_Fase_Conexao_Secundaria.Click, _
                Btn_Localiza_Tipo_Fase_Conexao_Primaria.Click, _
                Btn_Localiza_Conjunto_Eletrico.Click, _
                Btn_Localiza_Fabricante.Click, _
                Btn_Localiza_Alimentador.Click, _
                Btn_Localiza_Proprietario.Click, _
                Btn_Localiza_Subestacao.Click, _
                Btn_Localiza_Distribuidora.Click, _
                Btn_Localiza_Tipo_Tap.Click, _
                Btn_Localiza_Tipo_Classe_Tensao.Click, _
                Btn_Localiza_Posicao_Eq_Transformador.Click, _
                Btn_Localiza_Tipo_Tensao_Primaria.Click, _
                Btn_Localiza_Tipo_Tensao_Secundaria.Click, _
                Btn_Localiza_Tipo_Tensao_Terciaria.Click, _
                Btn_Localiza_Tipo_Instalacao.Click, _
                Btn_Localiza_Material_Almox.Click, _
                Btn_Localiza_Tipo_Transformador.Click, _
                Btn_Localiza_Tipo_Fases_Polos.Click, _
                Btn_Localiza_Tipo_Instalacao_Eq_Transformador.Click, _
                Btn_Localiza_Tipo_Protecao.Click, _
                Btn_Localiza_Perdas_Trafo.Click, _
                Btn_Localiza_Tipo_Eq_Transformador.Click, _
                Btn_Localiza_Regiao.Click, _
                Btn_Localiza_Tipo_Comutacao.Click

        ' The search criterion is built from the whole form and the clicked button. This lets a
        ' lookup be filtered by values already entered in other fields.
        Search_Sub_Table_Click(Me, sender, Get_Criterion_Eq_Transformador_Search_Sub_Tables(Me, sender), Integracao.BD_Falcon, sender.Name, True)

    End Sub
    ''' <summary>
    ''' Opens the registration form of the related table that belongs to the clicked button,
    ''' starting at the id currently in that table's id box.
    ''' </summary>
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Btn_Cadastro_Tipo_Potencia_Aparente.Click, _
                Btn_Cadastro_Tipo_Ligacao_Ventilacao.Click, _
                Btn_Cadastro_Tipo_Ligacao_Interna_Transformador.Click, _
                Btn_Cadastro_Situacao_Eq_Transformador.Click, _
                Btn_Cadastro_Tipo_Ligacao_Nucleo.Click, _
                Btn_Cadastro_Tipo_Ligacao_Transformador.Click, _
                Btn_Cadastro_Un_Transformador.Click, _
                Btn_Cadastro_Tipo_Fase_Conexao_Terciaria.Click, _
                Btn_Cadastro_Tipo_Fase_Conexao_Secundaria.Click, _
                Btn_Cadastro_Tipo_Fase_Conexao_Primaria.Click, _
                Btn_Cadastro_Conjunto_Eletrico.Click, _
                Btn_Cadastro_Fabricante.Click, _
                Btn_Cadastro_Alimentador.Click, _
                Btn_Cadastro_Proprietario.Click, _
                Btn_Cadastro_Subestacao.Click, _
                Btn_Cadastro_Distribuidora.Click, _
                Btn_Cadastro_Tipo_Tap.Click, _
                Btn_Cadastro_Tipo_Classe_Tensao.Click, _
                Btn_Cadastro_Posicao_Eq_Transformador.Click, _
                Btn_Cadastro_Tipo_Tensao_Primaria.Click, _
                Btn_Cadastro_Tipo_Tensao_Secundaria.Click, _
                Btn_Cadastro_Tipo_Tensao_Terciaria.Click, _
                Btn_Cadastro_Tipo_Instalacao.Click, _
                Btn_Cadastro_Tipo_Transformador.Click, _
                Btn_Cadastro_Tipo_Fases_Polos.Click, _
                Btn_Cadastro_Tipo_Instalacao_Eq_Transformador.Click, _
                Btn_Cadastro_Tipo_Protecao.Click, _
                Btn_Cadastro_Perdas_Trafo.Click, _
                Btn_Cadastro_Tipo_Eq_Transformador.Click, _
                Btn_Cadastro_Regiao.Click, _
                Btn_Cadastro_Tipo_Comutacao.Click

        ' Carries the parameters to the form being opened; Call_Form reads them at the end of this
        ' method.
        Dim lfrm_calling_screen As New Call_Forms
        Dim ltxt_instance As TextBox = Nothing
        ' Builds the id box name from the button name by replacing the CO_Button_Registration part
        ' with CO_TextBox_Id. The search is recursive, so it also finds boxes inside panels and
        ' tabs.
        Dim lctrls_find() As Control = Me.Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)
        Dim lint_index As Integer = 0

        ' Walks every control found. When more than one matches, the last one is used.
        Do While lint_index < lctrls_find.Length
            Dim lTextBox As TextBox = CType(lctrls_find(lint_index), TextBox)
            If TypeOf (lTextBox) Is TextBox Then
                ltxt_instance = lTextBox
            End If
            lint_index = lint_index + 1
        Loop

        ' Every registration button must have a matching id box, because ltxt_instance is read
        ' here. A non-numeric id is passed as 0.
        lfrm_calling_screen.Id = IIf(IsNumeric(ltxt_instance.Text), ltxt_instance.Text, 0)

        ' Only the transformer unit table gets the project and movement context. For every other
        ' table, these properties stay unset.
        If sender.Name.ToString.ToLower.Contains(CO_Table_Un_Transformador) Then
            ' Copies the project fields from this form's own parameters, so the unit form opens in
            ' the same project as this form.
            lfrm_calling_screen.Id_Project = icls_Parameters_Forms.Id_Project
            lfrm_calling_screen.Sg_Project = icls_Parameters_Forms.Sg_Project
            lfrm_calling_screen.Ds_Project = icls_Parameters_Forms.Ds_Project
            ' Copies the two Pat fields along with the project fields.
            lfrm_calling_screen.Id_Pat = icls_Parameters_Forms.Id_Pat
            lfrm_calling_screen.Ds_Pat = icls_Parameters_Forms.Ds_Pat

            ' Copies the movement item type and the movement date as well.
            lfrm_calling_screen.Id_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Id_Tipo_Prj_Movto_Item
            lfrm_calling_screen.Sg_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item
            lfrm_calling_screen.Ds_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item
            lfrm_calling_screen.Dt_Movimento = icls_Parameters_Forms.Dt_Movimento
        End If
        ' Passes the same criterion the lookup button would use, so the opened form filters its
        ' records the same way.
        lfrm_calling_screen.Criterion_Owner = Get_Criterion_Eq_Transformador_Search_Sub_Tables(Me, sender)
        ' Opens the form. Call_Form receives both this form and the sender, so it can tell which
        ' field set to refresh.
        Call_Form(Me, sender, lfrm_calling_screen)
    End Sub
    ''' <summary>
    ''' One handler serves the first, previous, next and last buttons of every related table. It
    ''' steps through that table and refreshes the fields that belong to it.
    ''' </summary>
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Btn_Reg_Ult_Tipo_Potencia_Aparente.Click, _
                Btn_Reg_Pri_Tipo_Potencia_Aparente.Click, _
                Btn_Reg_Prox_Tipo_Potencia_Aparente.Click, _
                Btn_Reg_Ant_Tipo_Potencia_Aparente.Click, _
                Btn_Reg_Ult_Tipo_Ligacao_Interna_Transformador.Click, _
                Btn_Reg_Ult_Tipo_Ligacao_Ventilacao.Click, _
                Btn_Reg_Pri_Tipo_Ligacao_Ventilacao.Click, _
                Btn_Reg_Pri_Tipo_Ligacao_Interna_Transformador.Click, _
                Btn_Reg_Prox_Tipo_Ligacao_Ventilacao.Click, _
                Btn_Reg_Ant_Tipo_Ligacao_Ventilacao.Click, _
                Btn_Reg_Prox_Tipo_Ligacao_Interna_Transformador.Click, _
                Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador.Click, _
                Btn_Reg_Ult_Situacao_Eq_Transformador.Click, _
                Btn_Reg_Ult_Tipo_Ligacao_Nucleo.Click, _
                Btn_Reg_Pri_Tipo_Ligacao_Nucleo.Click, _
                Btn_Reg_Pri_Situacao_Eq_Transformador.Click, _
                Btn_Reg_Prox_Tipo_Ligacao_Nucleo.Click, _
                Btn_Reg_Ant_Tipo_Ligacao_Nucleo.Click, _
                Btn_Reg_Prox_Situacao_Eq_Transformador.Click, _
                Btn_Reg_Ant_Situacao_Eq_Transformador.Click, _
                Btn_Reg_Ult_Tipo_Ligacao_Transformador.Click, _
                Btn_Reg_Pri_Tipo_Ligacao_Transformador.Click, _
                Btn_Reg_Prox_Tipo_Ligacao_Transformador.Click, _
                Btn_Reg_Ant_Tipo_Ligacao_Transformador.Click, _
                Btn_Reg_Ult_Un_Transformador.Click, _
                Btn_Reg_Pri_Un_Transformador.Click, _
                Btn_Reg_Prox_Un_Transformador.Click, _
                Btn_Reg_Ant_Un_Transformador.Click, _
                Btn_Reg_Ult_Tipo_Fase_Conexao_Terciaria.Click, _
                Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria.Click, _
                Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria.Click, _
                Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria.Click, _
                Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria.Click, _
                Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria.Click, _
                Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria.Click, _
                Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria.Click, _
                Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria.Click, _
                Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria.Click, _
                Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria.Click, _
                Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria.Click, _
                Btn_Reg_Ult_Alimentador.Click, _
                Btn_Reg_Pri_Alimentador.Click, _
                Btn_Reg_Ult_Fabricante.Click, _
                Btn_Reg_Prox_Alimentador.Click, _
                Btn_Reg_Pri_Fabricante.Click, _
                Btn_Reg_Ant_Alimentador.Click, _
                Btn_Reg_Prox_Fabricante.Click, _
                Btn_Reg_Ant_Fabricante.Click, _
                Btn_Reg_Ult_Conjunto_Eletrico.Click, _
                Btn_Reg_Pri_Conjunto_Eletrico.Click, _
                Btn_Reg_Prox_Conjunto_Eletrico.Click, _
                Btn_Reg_Ant_Conjunto_Eletrico.Click, _
                Btn_Reg_Ult_Proprietario.Click, _
                Btn_Reg_Pri_Proprietario.Click, _
                Btn_Reg_Prox_Proprietario.Click, _
                Btn_Reg_Ant_Proprietario.Click, _
                Btn_Reg_Ult_Subestacao.Click, _
                Btn_Reg_Pri_Subestacao.Click, _
                Btn_Reg_Prox_Subestacao.Click, _
                Btn_Reg_Ant_Subestacao.Click, _
                Btn_Reg_Ult_Distribuidora.Click, _
                Btn_Reg_Prox_Distribuidora.Click, _
                Btn_Reg_Ant_Distribuidora.Click, _
                Btn_Reg_Pri_Distribuidora.Click, _
                Btn_Reg_Ult_Tipo_Tap.Click, _
                Btn_Reg_Pri_Tipo_Tap.Click, _
                Btn_Reg_Prox_Tipo_Tap.Click, _
                Btn_Reg_Ant_Tipo_Tap.Click, _
                Btn_Reg_Ult_Tipo_Classe_Tensao.Click, _
                Btn_Reg_Pri_Tipo_Classe_Tensao.Click, _
                Btn_Reg_Prox_Tipo_Classe_Tensao.Click, _
                Btn_Reg_Ant_Tipo_Classe_Tensao.Click, _
                Btn_Reg_Ult_Posicao_Eq_Transformador.Click, _
                Btn_Reg_Pri_Posicao_Eq_Transformador.Click, _
                Btn_Reg_Prox_Posicao_Eq_Transformador.Click, _
                Btn_Reg_Ant_Posicao_Eq_Transformador.Click, _
                Btn_Reg_Ult_Tipo_Tensao_Primaria.Click, _
                Btn_Reg_Pri_Tipo_Tensao_Primaria.Click, _
                Btn_Reg_Prox_Tipo_Tensao_Primaria.Click, _
                Btn_Reg_Ant_Tipo_Tensao_Primaria.Click, _
                Btn_Reg_Ult_Tipo_Tensao_Secundaria.Click, _
                Btn_Reg_Pri_Tipo_Tensao_Secundaria.Click, _
                Btn_Reg_Prox_Tipo_Tensao_Secundaria.Click, _
                Btn_Reg_Ant_Tipo_Tensao_Secundaria.Click, _
                Btn_Reg_Ult_Tipo_Tensao_Terciaria.Click, _
                Btn_Reg_Pri_Tipo_Tensao_Terciaria.Click, _
                Btn_Reg_Prox_Tipo_Tensao_Terciaria.Click, _
                Btn_Reg_Ant_Tipo_Tensao_Terciaria.Click, _
                Btn_Reg_Ult_Tipo_Instalacao.Click, _
                Btn_Reg_Pri_Tipo_Instalacao.Click, _
                Btn_Reg_Prox_Tipo_Instalacao.Click, _
                Btn_Reg_Ant_Tipo_Instalacao.Click, _
                Btn_Reg_Ult_Material_Almox.Click, _
                Btn_Reg_Pri_Material_Almox.Click, _
                Btn_Reg_Prox_Material_Almox.Click, _
                Btn_Reg_Ant_Material_Almox.Click, _
                Btn_Reg_Ult_Tipo_Transformador.Click, _
                Btn_Reg_Pri_Tipo_Transformador.Click, _
                Btn_Reg_Prox_Tipo_Transformador.Click, _
                Btn_Reg_Ant_Tipo_Transformador.Click, _
                Btn_Reg_Ult_Tipo_Fases_Polos.Click, _
                Btn_Reg_Pri_Tipo_Fases_Polos.Click, _
                Btn_Reg_Prox_Tipo_Fases_Polos.Click, _
                Btn_Reg_Ant_Tipo_Fases_Polos.Click, _
                Btn_Reg_Ult_Tipo_Instalacao_Eq_Transformador.Click, _
                Btn_Reg_Pri_Tipo_Instalacao_Eq_Transformador.Click, _
                Btn_Reg_Prox_Tipo_Instalacao_Eq_Transformador.Click, _
                Btn_Reg_Ant_Tipo_Instalacao_Eq_Transformador.Click, _
                Btn_Reg_Ult_Tipo_Protecao.Click, _
                Btn_Reg_Pri_Tipo_Protecao.Click, _
                Btn_Reg_Prox_Tipo_Protecao.Click, _
                Btn_Reg_Ant_Tipo_Protecao.Click, _
                Btn_Reg_Ult_Perdas_Trafo.Click, _
                Btn_Reg_Pri_Perdas_Trafo.Click, _
                Btn_Reg_Prox_Perdas_Trafo.Click, _
                Btn_Reg_Ant_Perdas_Trafo.Click, _
                Btn_Reg_Ult_Tipo_Eq_Transformador.Click, _
                Btn_Reg_Pri_Tipo_Eq_Transformador.Click, _
                Btn_Reg_Prox_Tipo_Eq_Transformador.Click, _
                Btn_Reg_Ant_Tipo_Eq_Transformador.Click, _
                Btn_Reg_Pri_Regiao.Click, _
                Btn_Reg_Ant_Regiao.Click, _
                Btn_Reg_Prox_Regiao.Click, _
                Btn_Reg_Ult_Regiao.Click, _
                Btn_Reg_Ult_Tipo_Comutacao.Click, _
                Btn_Reg_Pri_Tipo_Comutacao.Click, _
                Btn_Reg_Prox_Tipo_Comutacao.Click, _
                Btn_Reg_Ant_Tipo_Comutacao.Click

        ' Gets the table name from the button name. Normalize_Table_Name_Special takes care of
        ' names that do not follow the usual pattern.
        Dim lstr_Table_Name As String = Normalize_Table_Name_Special(CType(sender.Name, String))
        ' The last argument names that table's id box, written as CO_TextBox_Id, an underscore and
        ' the table name. For example, table Regiao gives CO_TextBox_Id followed by "_Regiao".
        Dim lctrls_Fields() As Control = Get_Control_Fields_Sub_Tables(Me, sender.name, False, "", True, True, True, False, CO_TextBox_Id & "_" & lstr_Table_Name)

        ' Steps through the related table using the shared criterion, and writes the chosen row
        ' into the fields found above.
        Navigate_Sub_Tables(sender, lctrls_Fields, Get_Criterion_Eq_Transformador_Search_Sub_Tables(Me, sender), "", Me)

        ' After a transformer unit is chosen, the dependent unit fields are loaded as well.
        If lstr_Table_Name.ToLower = CO_Table_Un_Transformador Then
            Search_Fields_Un_Transformer()
        End If

    End Sub

#End Region
#Region "Disparador Sub tabelas"
    ''' <summary>
    ''' Runs when an ordinary related-table id box loses focus. It looks up the typed id and fills
    ''' the description fields. The phase-connection and voltage boxes are not on this list; the
    ''' handler below covers them.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) _
        Handles Txt_Id_Tipo_Potencia_Aparente.LostFocus, _
                Txt_Id_Tipo_Ligacao_Ventilacao.LostFocus, _
                Txt_Id_Tipo_Ligacao_Interna_Transformador.LostFocus, _
                Txt_Id_Situacao_Eq_Transformador.LostFocus, _
                Txt_Id_Tipo_Ligacao_Nucleo.LostFocus, _
                Txt_Id_Tipo_Ligacao_Transformador.LostFocus, _
                Txt_Id_Un_Transformador.LostFocus, _
                Txt_Id_Conjunto_Eletrico.LostFocus, _
                Txt_Id_Fabricante.LostFocus, _
                Txt_Id_Alimentador.LostFocus, _
                Txt_Id_Proprietario.LostFocus, _
                Txt_Id_Subestacao.LostFocus, _
                Txt_Id_Distribuidora.LostFocus, _
                Txt_Id_Tipo_Tap.LostFocus, _
                Txt_Id_Tipo_Classe_Tensao.LostFocus, _
                Txt_Id_Posicao_Eq_Transformador.LostFocus, _
                Txt_Id_Tipo_Instalacao.LostFocus, _
                Txt_Id_Material_Almox.LostFocus, _
                Txt_Id_Tipo_Transformador.LostFocus, _
                Txt_Id_Tipo_Fases_Polos.LostFocus, _
                Txt_Id_Tipo_Instalacao_Eq_Transformador.LostFocus, _
                Txt_Id_Tipo_Protecao.LostFocus, _
                Txt_Id_Perdas_Trafo.LostFocus, _
                Txt_Id_Tipo_Eq_Transformador.LostFocus, _
                Txt_Id_Regiao.LostFocus, _
                Txt_Id_Tipo_Comutacao.LostFocus
        ' When ibln_control_search is off, leaving a box triggers no search or clearing at all.
        If ibln_control_search Then


            ' The sender is late-bound, so ReadOnly, Text and Name are resolved at run time.
            With sender
                ' A read-only box goes to the Else branch below and has its fields cleared instead
                ' of searched.
                If Not .ReadOnly Then
                    ' Only positive ids are looked up. Blank, zero or non-numeric text is left as
                    ' it is.
                    If Convert.ToDouble(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then
                        'Tratamento para não pesquisar duas vezes a mesma tabela.
                        If Not idbl_ctrl_ids = Convert.ToDouble(.Text) Then
                            ' This call passes True, gives the box's own name as the field key and
                            ' passes no criterion, unlike the phase and voltage search below.
                            Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, .name, True, "", True, True, True, False, .Name), "", "")
                        End If
                    End If
                Else
                    ' Clears the fields that belong to this read-only box.
                    Fields_Clear(Me, sender)
                End If
            End With

        End If
    End Sub


    'Pesquisas de transformadores por faixa de tensão

    Private Sub Txt_Id_Phase_Voltage_LostFocus(sender As Object, e As EventArgs) _
        Handles Txt_Id_Tipo_Fase_Conexao_Terciaria.LostFocus, _
                Txt_Id_Tipo_Fase_Conexao_Secundaria.LostFocus, _
                Txt_Id_Tipo_Fase_Conexao_Primaria.LostFocus, _
                Txt_Id_Tipo_Tensao_Primaria.LostFocus, _
                Txt_Id_Tipo_Tensao_Secundaria.LostFocus, _
                Txt_Id_Tipo_Tensao_Terciaria.LostFocus

        ' Runs before the control flag is checked, so the table name is worked out even when the
        ' search is off.
        Dim lstr_Table_Name As String = Normalize_Table_Name_Special(CType(sender.Name, String))
        ' Like the handler above, but with no read-only branch: a read-only box is searched, and
        ' nothing is ever cleared here.
        If ibln_control_search Then
            With sender
                ' Only positive ids lead to a search.
                If Convert.ToDouble(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then
                    ' The same changed-value check against idbl_ctrl_ids as above.
                    If Not idbl_ctrl_ids = Convert.ToDouble(.Text) Then
                        'Pesquisa a "sub tabela".
                        Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, .name, False, "", True, True, True, False, CO_TextBox_Id & "_" & lstr_Table_Name), Get_Criterion_Eq_Transformador_Search_Sub_Tables(Me, sender), "")
                    End If
                End If
            End With
        End If

    End Sub

    ''' <summary>
    ''' Leaving the main id box loads that record, but only when the id is positive and differs from
    ''' the value it had on entry.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' IIf returns Object, so the comparison with 0 is done late-bound on the text or on 0.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_ctrl_ids = Convert.ToDouble(sender.text) Then
                    ' An empty direction loads exactly this id instead of stepping to a
                    ' neighbouring record.
                    Localizar(Convert.ToDouble(sender.Text), "")
                End If
            Else
                'Controla caso o usuário deixe o ID em branco
                If sender.Text.ToString.Trim.Length = 0 Then
                    ' A blank box is reset to "0". Non-blank, non-numeric text is left as it is.
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Txt_Id is on this list, so idbl_ctrl_ids is shared by every id box. This works because only
    ''' one box has focus at a time, and each GotFocus overwrites the value before its LostFocus
    ''' reads it.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) _
         Handles Txt_Id_Tipo_Potencia_Aparente.GotFocus, _
                Txt_Id_Tipo_Ligacao_Ventilacao.GotFocus, _
                Txt_Id_Tipo_Ligacao_Interna_Transformador.GotFocus, _
                Txt_Id_Situacao_Eq_Transformador.GotFocus, _
                Txt_Id_Tipo_Ligacao_Nucleo.GotFocus, _
                Txt_Id_Tipo_Ligacao_Transformador.GotFocus, _
                Txt_Id_Un_Transformador.GotFocus, _
                Txt_Id_Tipo_Fase_Conexao_Terciaria.GotFocus, _
                Txt_Id_Tipo_Fase_Conexao_Secundaria.GotFocus, _
                Txt_Id_Tipo_Fase_Conexao_Primaria.GotFocus, _
                Txt_Id_Conjunto_Eletrico.GotFocus, _
                Txt_Id_Fabricante.GotFocus, _
                Txt_Id_Alimentador.GotFocus, _
                Txt_Id_Proprietario.GotFocus, _
                Txt_Id_Subestacao.GotFocus, _
                Txt_Id_Distribuidora.GotFocus, _
                Txt_Id.GotFocus, _
                Txt_Id_Tipo_Tap.GotFocus, _
                Txt_Id_Tipo_Classe_Tensao.GotFocus, _
                Txt_Id_Posicao_Eq_Transformador.GotFocus, _
                Txt_Id_Tipo_Tensao_Primaria.GotFocus, _
                Txt_Id_Tipo_Tensao_Secundaria.GotFocus, _
                Txt_Id_Tipo_Tensao_Terciaria.GotFocus, _
                Txt_Id_Tipo_Instalacao.GotFocus, _
                Txt_Id_Material_Almox.GotFocus, _
                Txt_Id_Tipo_Transformador.GotFocus, _
                Txt_Id_Tipo_Fases_Polos.GotFocus, _
                Txt_Id_Tipo_Instalacao_Eq_Transformador.GotFocus, _
                Txt_Id_Tipo_Protecao.GotFocus, _
                Txt_Id_Perdas_Trafo.GotFocus, _
                Txt_Id_Tipo_Eq_Transformador.GotFocus, _
                Txt_Id_Regiao.GotFocus, _
                Txt_Id_Tipo_Comutacao.GotFocus
        If ibln_control_search Then
            ' Selects the whole text, so typing replaces the old id instead of adding to it.
            sender.SelectAll()
            ' Stores the value on entry, or 0 if it is not numeric. The LostFocus handlers compare
            ' against it to skip lookups when nothing changed.
            idbl_ctrl_ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    ''' <summary>
    ''' Every typed character in these boxes goes through the same key filter. Txt_Qt_Fases is
    ''' included, although it is not an id box.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) _
         Handles Txt_Id_Tipo_Potencia_Aparente.KeyPress, _
                Txt_Id_Tipo_Ligacao_Ventilacao.KeyPress, _
                Txt_Id_Tipo_Ligacao_Interna_Transformador.KeyPress, _
                Txt_Id_Situacao_Eq_Transformador.KeyPress, _
                Txt_Id_Tipo_Ligacao_Nucleo.KeyPress, _
                Txt_Id_Tipo_Ligacao_Transformador.KeyPress, _
                Txt_Id_Un_Transformador.KeyPress, _
                Txt_Id_Tipo_Fase_Conexao_Terciaria.KeyPress, _
                Txt_Id_Tipo_Fase_Conexao_Secundaria.KeyPress, _
                Txt_Id_Tipo_Fase_Conexao_Primaria.KeyPress, _
                Txt_Id_Conjunto_Eletrico.KeyPress, _
                Txt_Id_Fabricante.KeyPress, _
                Txt_Id_Alimentador.KeyPress, _
                Txt_Id_Proprietario.KeyPress, _
                Txt_Id_Subestacao.KeyPress, _
                Txt_Id_Distribuidora.KeyPress, _
                Txt_Id.KeyPress, _
                Txt_Id_Tipo_Tap.KeyPress, _
                Txt_Id_Tipo_Classe_Tensao.KeyPress, _
                Txt_Id_Posicao_Eq_Transformador.KeyPress, _
                Txt_Id_Tipo_Tensao_Primaria.KeyPress, _
                Txt_Id_Tipo_Tensao_Secundaria.KeyPress, _
                Txt_Id_Tipo_Tensao_Terciaria.KeyPress, _
                Txt_Qt_Fases.KeyPress, _
                Txt_Id_Tipo_Instalacao.KeyPress, _
                Txt_Id_Material_Almox.KeyPress, _
                Txt_Id_Tipo_Transformador.KeyPress, _
                Txt_Id_Tipo_Fases_Polos.KeyPress, _
                Txt_Id_Tipo_Instalacao_Eq_Transformador.KeyPress, _
                Txt_Id_Tipo_Protecao.KeyPress, _
                Txt_Id_Perdas_Trafo.KeyPress, _
                Txt_Id_Tipo_Eq_Transformador.KeyPress, _
                Txt_Id_Regiao.KeyPress, _
                Txt_Id_Tipo_Comutacao.KeyPress
        ' Passes the event's KeyChar and NullChar to Integer_Only, which receives every key typed
        ' in the boxes listed above.
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

#End Region
#End Region
#End Region
End Class
