Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Query

Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main

Imports System.IO.File
Imports System.Data

Partial Public Class Frm_Cadastro_Un_Regulador
    Inherits System.Windows.Forms.Form

#Region "Declarações"

#End Region

#Region "Sub Tabelas - Eventos"

    ''' <summary>
    ''' Opens the list form for equipment under this unit. The current unit id and the project,
    ''' movement type and Pat context are passed on.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Eq_Regulador.Click
        ' A new Call_Forms object is built on every click, so no value set for an earlier opening
        ' of the list form carries into this one; every field the list needs is filled again below
        ' from the text box and from icls_Parameters_Forms.
        Dim lcls_parameters As New Falcon_Dic.Clas_Forms.Call_Forms

        ' The button stays disabled while Call_Form_List runs and is re-enabled after it returns.
        ' DoEvents repaints the disabled state before the call.
        sender.Enabled = False
        Application.DoEvents()

        ' Non-numeric or empty id text is sent as 0.
        lcls_parameters.Id = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        ' Id_Project is copied as icls_Parameters_Forms holds it, with no Nothing check. Only the
        ' text fields below are given an empty-string fallback.
        lcls_parameters.Id_Project = icls_Parameters_Forms.Id_Project
        ' Nothing values become empty strings, so the child form receives text rather than
        ' Nothing.
        lcls_parameters.Sg_Project = IIf(Not IsNothing(icls_Parameters_Forms.Sg_Project), icls_Parameters_Forms.Sg_Project, "")
        ' The short and long project texts are checked separately, so one may arrive as an empty
        ' string while the other carries text.
        lcls_parameters.Ds_Project = IIf(Not IsNothing(icls_Parameters_Forms.Ds_Project), icls_Parameters_Forms.Ds_Project, "")

        ' The movement rule is fixed for this list and does not come from icls_Parameters_Forms.
        lcls_parameters.Rule_Mov = CO_Rule_Mov_Eq_Install

        ' Like Id_Project, the movement item type id is passed through unchanged. Only its two
        ' text companions on the next lines get the Nothing-to-empty-string fallback.
        lcls_parameters.Id_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Id_Tipo_Prj_Movto_Item
        ' Same pattern as the project texts: each of Sg and Ds is replaced by an empty string on
        ' its own when it is Nothing.
        lcls_parameters.Sg_Tipo_Prj_Movto_Item = IIf(Not IsNothing(icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item), icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item, "")
        lcls_parameters.Ds_Tipo_Prj_Movto_Item = IIf(Not IsNothing(icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item), icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item, "")

        ' The order id is always 0 from this form.
        lcls_parameters.Id_Ordem = 0

        ' The Pat id is copied unchanged, while its description and both dates get fallbacks, so
        ' the child form can receive a Pat id together with an empty description.
        lcls_parameters.Id_Pat = icls_Parameters_Forms.Id_Pat
        ' A Pat with no description sends an empty string, the same fallback used for the project
        ' and movement item texts.
        lcls_parameters.Ds_Pat = IIf(Not IsNothing(icls_Parameters_Forms.Ds_Pat), icls_Parameters_Forms.Ds_Pat, "")
        ' Missing Pat dates are replaced with a fixed default date string instead of Nothing.
        lcls_parameters.Dt_Pat_Start = IIf(Not IsNothing(icls_Parameters_Forms.Dt_Pat_Start), icls_Parameters_Forms.Dt_Pat_Start, "01/01/1900")
        ' Start and finish use the same fallback string, so a Pat with neither date sends two
        ' equal date strings rather than Nothing.
        lcls_parameters.Dt_Pat_Finish = IIf(Not IsNothing(icls_Parameters_Forms.Dt_Pat_Finish), icls_Parameters_Forms.Dt_Pat_Finish, "01/01/1900")

        ' Call_Form_List receives this form, the clicked toolbar item and the filled parameters.
        ' Control returns to the next line only after it has returned.
        Call_Form_List(Me, sender, lcls_parameters)

        sender.Enabled = True
        ' The second DoEvents repaints the enabled state before the handler ends, mirroring the
        ' pair of lines before the call.
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Unlike most handlers in this file, this one does not check ibln_control_search, so the
    ''' double-click works in any state of the form. istr_Table_Name selects the audited table, and
    ''' an empty string is passed as the last argument.
    ''' </summary>
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Shows the audit trail of the current unit. A non-numeric id is sent as 0.
        Call Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub

#End Region

#Region "Sub Tabelas - Funções"

    ''' <summary>
    ''' Shared search handler for every reference-table search button. The filter comes from
    ''' Get_Criterion_Un_Regulador_Search_Sub_Tables for the clicked button.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Localiza_Tipo_Operacao_Regulador.Click, _
                                                                                                                  Btn_Localiza_Situacao_Un_Regulador.Click, _
                                                                                                                  Btn_Localiza_Tipo_Unidade.Click, _
                                                                                                                  Btn_Localiza_Tipo_Grupo_Tensao.Click, _
                                                                                                                  Btn_Localiza_Tipo_Fase_Conexao.Click, _
                                                                                                                  Btn_Localiza_Tipo_Tensao.Click, _
                                                                                                                  Btn_Localiza_Tipo_Classe_Tensao.Click, _
                                                                                                                  Btn_Localiza_Conjunto_Eletrico.Click, _
                                                                                                                  Btn_Localiza_Regiao.Click, _
                                                                                                                  Btn_Localiza_Alimentador.Click, _
                                                                                                                  Btn_Localiza_Proprietario.Click, _
                                                                                                                  Btn_Localiza_Subestacao.Click, _
                                                                                                                  Btn_Localiza_Tipo_Potencia_Aparente.Click, _
                                                                                                                  Btn_Localiza_Tipo_Corrente.Click, _
                                                                                                                  Btn_Localiza_Tipo_Ligacao_Regulador.Click, _
                                                                                                                  Btn_Localiza_Relacao_Corrente_Primario.Click, _
                                                                                                                  Btn_Localiza_Relacao_Corrente_Secundario.Click, _
                                                                                                                  Btn_Localiza_Relacao_Potencia_Primario.Click, _
                                                                                                                  Btn_Localiza_Tipo_Temporizador_Regulador.Click, _
                                                                                                                  Btn_Localiza_Relacao_Potencia_Secundario.Click
        ' The clicked button is passed both as the sender and to
        ' Get_Criterion_Un_Regulador_Search_Sub_Tables, so one line serves all twenty tables. The
        ' two empty strings and False are the same for every table and go to
        ' Search_Sub_Table_Click unchanged.
        Call Search_Sub_Table_Click(Me, sender, Get_Criterion_Un_Regulador_Search_Sub_Tables(Me, sender), "", "", False)
    End Sub

    ''' <summary>
    ''' Opens the registration form of the reference table behind the clicked button. The matching
    ''' id box is found by swapping the CO_Button_Registration part of the button name for
    ''' CO_TextBox_Id. The button and the box must share the rest of their names.
    ''' </summary>
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cadastro_Tipo_Operacao_Regulador.Click, _
                                                                                                                  Btn_Cadastro_Situacao_Un_Regulador.Click, _
                                                                                                                  Btn_Cadastro_Tipo_Unidade.Click, _
                                                                                                                  Btn_Cadastro_Tipo_Grupo_Tensao.Click, _
                                                                                                                  Btn_Cadastro_Tipo_Fase_Conexao.Click, _
                                                                                                                  Btn_Cadastro_Tipo_Tensao.Click, _
                                                                                                                  Btn_Cadastro_Tipo_Classe_Tensao.Click, _
                                                                                                                  Btn_Cadastro_Alimentador.Click, _
                                                                                                                  Btn_Cadastro_Regiao.Click, _
                                                                                                                  Btn_Cadastro_Conjunto_Eletrico.Click, _
                                                                                                                  Btn_Cadastro_Proprietario.Click, _
                                                                                                                  Btn_Cadastro_Subestacao.Click, _
                                                                                                                  Btn_Cadastro_Tipo_Potencia_Aparente.Click, _
                                                                                                                  Btn_Cadastro_Tipo_Corrente.Click, _
                                                                                                                  Btn_Cadastro_Tipo_Ligacao_Regulador.Click, _
                                                                                                                  Btn_Cadastro_Relacao_Corrente_Primario.Click, _
                                                                                                                  Btn_Cadastro_Relacao_Corrente_Secundario.Click, _
                                                                                                                  Btn_Cadastro_Relacao_Potencia_Primario.Click, _
                                                                                                                  Btn_Cadastro_Tipo_Temporizador_Regulador.Click, _
                                                                                                                  Btn_Cadastro_Relacao_Potencia_Secundario.Click
        Dim lcls_Parameters As New Falcon_Dic.Clas_Forms.Call_Forms
        ' Starts as Nothing and is set only inside the loop, when a match is a TextBox.
        Dim ltxt As TextBox = Nothing
        ' Holds every control whose name equals the derived id-box name. With no matching control,
        ' the array is empty and the loop below runs zero times.
        Dim larr_field_list() As Control
        Dim lint_i As Integer
        Dim ltxt_item As TextBox

        ' Searches nested containers too. If several controls match, the last one found is used.
        larr_field_list = Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)

        ' Each match is visited in the order Controls.Find returned it, so a later TextBox
        ' replaces an earlier one in ltxt.
        For lint_i = 0 To larr_field_list.Length - 1
            ltxt_item = CType(larr_field_list(lint_i), TextBox)

            If TypeOf ltxt_item Is TextBox Then
                ltxt = ltxt_item
            End If
        Next

        ' The registration form receives 0 when the id box holds no number.
        lcls_Parameters.Id = IIf(IsNumeric(ltxt.Text), ltxt.Text, 0)

        ' The same owner criterion used for searching restricts the registration form.
        lcls_Parameters.Criterion_Owner = Get_Criterion_Un_Regulador_Search_Sub_Tables(Me, sender)

        ' Only Id and Criterion_Owner are set here, unlike the list call in the toolbar handler,
        ' which also fills project, movement and Pat fields. The clicked button travels to
        ' Call_Form as its second argument.
        Call_Form(Me, sender, lcls_Parameters)
    End Sub

    ''' <summary>
    ''' One handler serves the first, previous, next and last buttons of every reference table.
    ''' Which table and which fields move is derived from the clicked button's name by
    ''' Get_Control_Fields_Sub_Tables, so button names must keep the shared naming pattern.
    ''' </summary>
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Reg_Ult_Tipo_Operacao_Regulador.Click, _
                                                                                                                    Btn_Reg_Pri_Tipo_Operacao_Regulador.Click, _
                                                                                                                    Btn_Reg_Prox_Tipo_Operacao_Regulador.Click, _
                                                                                                                    Btn_Reg_Ant_Tipo_Operacao_Regulador.Click, _
                                                                                                                    Btn_Reg_Ult_Situacao_Un_Regulador.Click, _
                                                                                                                    Btn_Reg_Pri_Situacao_Un_Regulador.Click, _
                                                                                                                    Btn_Reg_Prox_Situacao_Un_Regulador.Click, _
                                                                                                                    Btn_Reg_Ant_Situacao_Un_Regulador.Click, _
                                                                                                                    Btn_Reg_Ult_Tipo_Unidade.Click, _
                                                                                                                    Btn_Reg_Pri_Tipo_Unidade.Click, _
                                                                                                                    Btn_Reg_Prox_Tipo_Unidade.Click, _
                                                                                                                    Btn_Reg_Ant_Tipo_Unidade.Click, _
                                                                                                                    Btn_Reg_Ult_Tipo_Grupo_Tensao.Click, _
                                                                                                                    Btn_Reg_Pri_Tipo_Grupo_Tensao.Click, _
                                                                                                                    Btn_Reg_Prox_Tipo_Grupo_Tensao.Click, _
                                                                                                                    Btn_Reg_Ant_Tipo_Grupo_Tensao.Click, _
                                                                                                                    Btn_Reg_Ult_Tipo_Fase_Conexao.Click, _
                                                                                                                    Btn_Reg_Pri_Tipo_Fase_Conexao.Click, _
                                                                                                                    Btn_Reg_Prox_Tipo_Fase_Conexao.Click, _
                                                                                                                    Btn_Reg_Ant_Tipo_Fase_Conexao.Click, _
                                                                                                                    Btn_Reg_Ant_Tipo_Tensao.Click, _
                                                                                                                    Btn_Reg_Prox_Tipo_Tensao.Click, _
                                                                                                                    Btn_Reg_Pri_Tipo_Tensao.Click, _
                                                                                                                    Btn_Reg_Ult_Tipo_Tensao.Click, _
                                                                                                                    Btn_Reg_Ult_Tipo_Classe_Tensao.Click, _
                                                                                                                    Btn_Reg_Pri_Tipo_Classe_Tensao.Click, _
                                                                                                                    Btn_Reg_Prox_Tipo_Classe_Tensao.Click, _
                                                                                                                    Btn_Reg_Ant_Tipo_Classe_Tensao.Click, _
                                                                                                                    Btn_Reg_Ult_Alimentador.Click, _
                                                                                                                    Btn_Reg_Pri_Alimentador.Click, _
                                                                                                                    Btn_Reg_Ult_Regiao.Click, _
                                                                                                                    Btn_Reg_Prox_Alimentador.Click, _
                                                                                                                    Btn_Reg_Pri_Regiao.Click, _
                                                                                                                    Btn_Reg_Ant_Alimentador.Click, _
                                                                                                                    Btn_Reg_Prox_Regiao.Click, _
                                                                                                                    Btn_Reg_Ant_Regiao.Click, _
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
                                                                                                                    Btn_Reg_Ant_Tipo_Potencia_Aparente.Click, _
                                                                                                                    Btn_Reg_Prox_Tipo_Potencia_Aparente.Click, _
                                                                                                                    Btn_Reg_Pri_Tipo_Potencia_Aparente.Click, _
                                                                                                                    Btn_Reg_Ult_Tipo_Potencia_Aparente.Click, _
                                                                                                                    Btn_Reg_Ult_Tipo_Corrente.Click, _
                                                                                                                    Btn_Reg_Pri_Tipo_Corrente.Click, _
                                                                                                                    Btn_Reg_Prox_Tipo_Corrente.Click, _
                                                                                                                    Btn_Reg_Ant_Tipo_Corrente.Click, _
                                                                                                                    Btn_Reg_Ult_Tipo_Ligacao_Regulador.Click, _
                                                                                                                    Btn_Reg_Pri_Tipo_Ligacao_Regulador.Click, _
                                                                                                                    Btn_Reg_Prox_Tipo_Ligacao_Regulador.Click, _
                                                                                                                    Btn_Reg_Ant_Tipo_Ligacao_Regulador.Click, _
                                                                                                                    Btn_Reg_Ult_Relacao_Corrente_Primario.Click, _
                                                                                                                    Btn_Reg_Pri_Relacao_Corrente_Primario.Click, _
                                                                                                                    Btn_Reg_Prox_Relacao_Corrente_Primario.Click, _
                                                                                                                    Btn_Reg_Ant_Relacao_Corrente_Primario.Click, _
                                                                                                                    Btn_Reg_Ult_Relacao_Corrente_Secundario.Click, _
                                                                                                                    Btn_Reg_Pri_Relacao_Corrente_Secundario.Click, _
                                                                                                                    Btn_Reg_Prox_Relacao_Corrente_Secundario.Click, _
                                                                                                                    Btn_Reg_Ant_Relacao_Corrente_Secundario.Click, _
                                                                                                                    Btn_Reg_Ant_Relacao_Potencia_Primario.Click, _
                                                                                                                    Btn_Reg_Prox_Relacao_Potencia_Primario.Click, _
                                                                                                                    Btn_Reg_Pri_Relacao_Potencia_Primario.Click, _
                                                                                                                    Btn_Reg_Ult_Relacao_Potencia_Primario.Click, _
                                                                                                                    Btn_Reg_Ult_Tipo_Temporizador_Regulador.Click, _
                                                                                                                    Btn_Reg_Pri_Tipo_Temporizador_Regulador.Click, _
                                                                                                                    Btn_Reg_Prox_Tipo_Temporizador_Regulador.Click, _
                                                                                                                    Btn_Reg_Ant_Tipo_Temporizador_Regulador.Click, _
                                                                                                                    Btn_Reg_Ant_Relacao_Potencia_Secundario.Click, _
                                                                                                                    Btn_Reg_Prox_Relacao_Potencia_Secundario.Click, _
                                                                                                                    Btn_Reg_Pri_Relacao_Potencia_Secundario.Click, _
                                                                                                                    Btn_Reg_Ult_Relacao_Potencia_Secundario.Click
        ' Receives the controls that belong to the clicked button's table, as chosen by name in
        ' Get_Control_Fields_Sub_Tables.
        Dim larr_fields() As Control

        ' Only the button's name is passed, so the field set is chosen by name alone. The flags
        ' and empty strings match those in Txt_Id_Sub_Tabelas_LostFocus exactly, so navigating and
        ' typing an id gather the same controls for a table.
        larr_fields = Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, False, False, "")

        ' The owner criterion is computed from the same sender as in the search and registration
        ' handlers, so navigation moves only through records that the search would also show.
        ' Nothing is passed as the last argument.
        Call Navigate_Sub_Tables(sender, larr_fields, Get_Criterion_Un_Regulador_Search_Sub_Tables(Me, sender), "", Nothing)

        ' Runs after navigation because it reads the unit type id that Navigate_Sub_Tables has
        ' just loaded. Only the unit type table affects the symbology file.
        If Normalize_Table_Name_Special(sender.name.ToString).ToLower = CO_Table_Tipo_Unidade Then
            ' A blank or non-numeric unit type id becomes 0 through IIf, so the symbology lookup
            ' is still called with 0. Unlike the LostFocus path, the box is overwritten here
            ' without first comparing the new file name with the old one.
            Txt_Arquivo_Simbologia.Text = Get_Simbology_File_Regulator(IIf(IsNumeric(Txt_Id_Tipo_Unidade.Text), Txt_Id_Tipo_Unidade.Text, 0))
        End If

    End Sub

    ''' <summary>
    ''' Looks up the reference record for a typed id. This runs only when the box is editable, the
    ''' id is positive, and the id differs from the value captured at GotFocus. A zero, blank or
    ''' non-numeric entry clears the related fields through Fields_Clear instead.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Operacao_Regulador.LostFocus, _
                                                                                                          Txt_Id_Situacao_Un_Regulador.LostFocus, _
                                                                                                          Txt_Id_Tipo_Unidade.LostFocus, _
                                                                                                          Txt_Id_Tipo_Grupo_Tensao.LostFocus, _
                                                                                                          Txt_Id_Tipo_Fase_Conexao.LostFocus, _
                                                                                                          Txt_Id_Tipo_Tensao.LostFocus, _
                                                                                                          Txt_Id_Tipo_Classe_Tensao.LostFocus, _
                                                                                                          Txt_Id_Conjunto_Eletrico.LostFocus, _
                                                                                                          Txt_Id_Regiao.LostFocus, _
                                                                                                          Txt_Id_Alimentador.LostFocus, _
                                                                                                          Txt_Id_Proprietario.LostFocus, _
                                                                                                          Txt_Id_Subestacao.LostFocus, _
                                                                                                          Txt_Id_Tipo_Potencia_Aparente.LostFocus, _
                                                                                                          Txt_Id_Tipo_Corrente.LostFocus, _
                                                                                                          Txt_Id_Tipo_Ligacao_Regulador.LostFocus, _
                                                                                                          Txt_Id_Relacao_Corrente_Primario.LostFocus, _
                                                                                                          Txt_Id_Relacao_Corrente_Secundario.LostFocus, _
                                                                                                          Txt_Id_Relacao_Potencia_Primario.LostFocus, _
                                                                                                          Txt_Id_Tipo_Temporizador_Regulador.LostFocus, _
                                                                                                          Txt_Id_Distribuidora.LostFocus, _
                                                                                                          Txt_Id_Relacao_Potencia_Secundario.LostFocus
        ' Filled only when a lookup actually runs, that is, after all the checks below pass.
        Dim larr_fields() As Control
        ' Declared as Object so that ReadOnly, Text and name can be read late-bound from whichever
        ' id box raised the event.
        Dim lcls_field As Object
        ' Starts empty and receives a value only when the box belongs to the unit type table.
        Dim lstr_Simbology As String = String.Empty

        ' With ibln_control_search False, the handler does nothing at all. It neither looks up nor
        ' clears the related fields.
        If ibln_control_search Then
            lcls_field = sender

            ' A read-only box is neither looked up nor cleared, whatever its text holds.
            If Not lcls_field.ReadOnly Then
                ' Example: text "12" gives 12 and goes on to the change test. "0", "" and "x" all
                ' give 0 and fall to the Else branch, which clears the fields.
                If Convert.ToDouble(IIf(IsNumeric(lcls_field.Text), lcls_field.Text, 0)) > 0 Then
                    If idbl_Ctrl_Ids <> Convert.ToDouble(lcls_field.Text) Then
                        ' Same call and arguments as in the navigation handler, so the controls
                        ' refreshed by a typed id are the ones refreshed by the first, previous,
                        ' next and last buttons.
                        larr_fields = Get_Control_Fields_Sub_Tables(Me, lcls_field.name, True, "", True, True, False, False, "")

                        ' Receives the form, the id box, the controls derived from its name and
                        ' the same owner criterion that the search button uses for this table, so
                        ' a typed id is checked against the same filter.
                        Search_Sub_Table_LostFocus(Me, sender, larr_fields, Get_Criterion_Un_Regulador_Search_Sub_Tables(Me, sender), "")

                        ' Only the unit type table drives the symbology file. It is re-read after
                        ' the lookup because it depends on the id now in Txt_Id_Tipo_Unidade.
                        If Normalize_Table_Name_Special(lcls_field.Name.ToString).ToLower = CO_Table_Tipo_Unidade Then
                            ' Runs after Search_Sub_Table_LostFocus, so Txt_Id_Tipo_Unidade holds
                            ' the id that was just looked up. A non-numeric value there is sent as
                            ' 0.
                            lstr_Simbology = Get_Simbology_File_Regulator(IIf(IsNumeric(Txt_Id_Tipo_Unidade.Text), Txt_Id_Tipo_Unidade.Text, 0))

                            ' The comparison ignores case and surrounding spaces. The box is
                            ' rewritten only when the file name really differs.
                            If lstr_Simbology.Trim.ToLower <> Txt_Arquivo_Simbologia.Text.Trim.ToLower Then
                                ' Example: the box holds "Reg.png " and the lookup returns
                                ' "reg.png", so the trimmed lower-case forms are equal and the box
                                ' keeps its text. If the lookup returns "reg2.png", the box is
                                ' rewritten.
                                Txt_Arquivo_Simbologia.Text = lstr_Simbology
                            End If

                        End If

                    End If

                Else
                    ' Applies to 0, blank and non-numeric text alike. All three count as "no
                    ' reference selected".
                    Call Fields_Clear(Me, sender)

                End If

            End If

            ' Only this local late-bound reference is released. The sender control itself is not
            ' affected.
            lcls_field = Nothing

        End If

    End Sub

#End Region

#Region "Ponto Notavel - Eventos"

    ''' <summary>
    ''' Source-side notable point. Fills Txt_Posicao_1 from the point's medium-voltage segment, then
    ''' clicks Btn_No_Fonte only when a positive position came back and the id box is editable. The
    ''' position must be filled before the click test because that test reads it. A read-only box
    ''' still gets its position but never triggers the click.
    ''' </summary>
    Private Sub Txt_Id_Ponto_Notavel_1_LostFoscus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id_Ponto_Notavel_1.LostFocus
        ' Each notable-point and position handler does nothing while ibln_control_search is False.
        If ibln_control_search Then
            ' Example: "7" gives 7 and continues. "" or "abc" gives 0 and ends the handler, so
            ' Txt_Posicao_1 keeps whatever it held before.
            If CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_1.Text), Txt_Id_Ponto_Notavel_1.Text, 0)) > 0 Then
                ' The raw id text is passed. The test above has already shown that it is numeric
                ' and greater than 0.
                Txt_Posicao_1.Text = Get_Position_Medium_Voltage_Segment(Txt_Id_Ponto_Notavel_1.Text)

                ' Non-numeric or zero positions count as "no position", and the button is not
                ' clicked.
                If CInt(IIf(IsNumeric(Txt_Posicao_1.Text), Txt_Posicao_1.Text, 0)) > 0 AndAlso Not Txt_Id_Ponto_Notavel_1.ReadOnly Then
                    ' Button.PerformClick raises Click only when the button can be selected, so a
                    ' disabled or hidden Btn_No_Fonte is not triggered. CInt on the position
                    ' rounds first, so a position text of 0.4 becomes 0 and also blocks the click.
                    Call Btn_No_Fonte.PerformClick()
                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' While point 1 has a positive id, leaving the position box overwrites it with the computed
    ''' value. A typed position survives only when the point id is 0, blank or non-numeric.
    ''' </summary>
    Private Sub Txt_Posicao_1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Posicao_1.LostFocus
        ' Fires when the position box itself is left, and it recomputes from the point id, not
        ' from the typed position.
        If ibln_control_search Then
            ' Example: point id "7" overwrites the typed position with the value computed for
            ' point 7. A point id of "" leaves the typed position as it is.
            If CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_1.Text), Txt_Id_Ponto_Notavel_1.Text, 0)) > 0 Then
                ' Same call as in the point 1 id handler, so leaving either box yields the same
                ' position for the same point id.
                Txt_Posicao_1.Text = Get_Position_Medium_Voltage_Segment(Txt_Id_Ponto_Notavel_1.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Load-side counterpart of point 1. It fills Txt_Posicao_2 and clicks Btn_No_Carga under the
    ''' same conditions.
    ''' </summary>
    Private Sub Txt_Id_Ponto_Notavel_2_LostFoscus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id_Ponto_Notavel_2.LostFocus
        ' Mirrors the point 1 handler with point 2, Txt_Posicao_2 and Btn_No_Carga. A change to
        ' one side does not touch the other side's boxes.
        If ibln_control_search Then
            ' Zero, blank or non-numeric point 2 ids end the handler, so the load-side position is
            ' kept as it was.
            If CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_2.Text), Txt_Id_Ponto_Notavel_2.Text, 0)) > 0 Then
                ' The position is filled before the click test below, because that test reads it.
                Txt_Posicao_2.Text = Get_Position_Medium_Voltage_Segment(Txt_Id_Ponto_Notavel_2.Text)

                ' The same two conditions as on the source side: a position that rounds to more
                ' than 0 through CInt, and an editable point 2 id box.
                If CInt(IIf(IsNumeric(Txt_Posicao_2.Text), Txt_Posicao_2.Text, 0)) > 0 AndAlso Not Txt_Id_Ponto_Notavel_2.ReadOnly Then
                    ' As with Btn_No_Fonte, PerformClick raises nothing when Btn_No_Carga cannot
                    ' be selected.
                    Call Btn_No_Carga.PerformClick()
                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' Same overwrite rule as position 1: the computed value replaces manual input whenever point 2
    ''' has a positive id.
    ''' </summary>
    Private Sub Txt_Posicao_2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Posicao_2.LostFocus
        ' Does nothing while ibln_control_search is False, like the point 1 position handler.
        If ibln_control_search Then
            ' Only point 2's id is read, so a position typed here is kept when point 2 has no
            ' positive id.
            If CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_2.Text), Txt_Id_Ponto_Notavel_2.Text, 0)) > 0 Then
                ' Recomputes from the point 2 id text, so leaving this box undoes any manual edit
                ' to the position.
                Txt_Posicao_2.Text = Get_Position_Medium_Voltage_Segment(Txt_Id_Ponto_Notavel_2.Text)
            End If
        End If
    End Sub

#End Region

#Region "Un Regulador - Eventos"

    ''' <summary>
    ''' Loads the unit whose id was typed, but only when the id is positive and differs from the id
    ''' captured at GotFocus.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        ' With ibln_control_search False, neither the lookup nor the blank-to-"0" rewrite runs.
        If ibln_control_search Then

            ' IIf returns an Object here, so the comparison with 0 is late-bound on the numeric
            ' text.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then
                    ' Localizar receives the parsed unit id and an empty string as its second
                    ' argument.
                    Call Localizar(Convert.ToDouble(sender.Text), "")
                End If

            Else
                ' Only blank text is replaced by "0". A non-numeric entry such as "abc" is left as
                ' typed.
                If sender.Text.ToString.Trim.Length = 0 Then
                    ' Writing "0" does not start a lookup, because the zero branch never calls
                    ' Localizar.
                    sender.Text = "0"
                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' Checks the typed installation code against existing units, and the outcome depends on
    ''' ibln_ctrl_new. When editing a unit, a code found elsewhere jumps to that unit. An unknown
    ''' code shows a message and reloads the current unit. When creating a unit, a code that already
    ''' exists is rejected. A new, unused code is accepted without a message.
    ''' </summary>
    Private Sub Txt_Instalacao_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Instalacao.LostFocus
        ' Stays 0 unless the installation lookup runs. 0 or less is read below as "no unit uses
        ' this code".
        Dim ldbl_reg_id As Double = 0

        ' While ibln_control_search is False, the installation code is not checked at all.
        If ibln_control_search Then
            ' A read-only installation box is never checked, so showing a unit does not raise
            ' messages.
            If Not sender.ReadOnly Then
                ' An empty or spaces-only code skips every branch below, in both create and edit
                ' mode.
                If sender.Text.Trim.Length > 0 Then
                    ' The untrimmed text is sent to the lookup. Only the emptiness test above
                    ' trims.
                    ldbl_reg_id = Get_Id_Un_Regulator_By_Installation(sender.Text)

                    ' Edit mode branch. A found id of 0 or less is treated as "not found".
                    If Not ibln_ctrl_new Then
                        ' Example in edit mode: unit 12 is shown and the typed code belongs to
                        ' unit 37, so the lookup returns 37 and the form moves to unit 37. A
                        ' result of 0 shows the "não existe" message instead.
                        If ldbl_reg_id > 0 Then
                            ' Switches records only when the code belongs to a unit other than the
                            ' one displayed. Typing the current unit's own code does nothing.
                            If ldbl_reg_id <> Txt_Id.Text Then
                                ' Assigning the Double to Text stores its string form, for example
                                ' 37 becomes "37". The next line then reads it back.
                                Txt_Id.Text = ldbl_reg_id

                                ' Txt_Id.Text is assigned first because the id passed to Localizar
                                ' is read back from it. The idbl_Ctrl_Ids check skips the load
                                ' when that id equals the one captured when an id box last got
                                ' focus.
                                If idbl_Ctrl_Ids <> Convert.ToDouble(Txt_Id.Text) Then
                                    ' Localizar receives the new id and an empty string, the same
                                    ' call shape used by Txt_Id_LostFocus.
                                    Call Localizar(Convert.ToDouble(Txt_Id.Text), "")
                                End If

                            End If

                        Else
                            ' The message names the typed code, Default_MessageBox_System is the
                            ' caption, and the Information icon marks this as a notice rather than
                            ' an error.
                            MessageBox.Show("Unidade Regulador:" & _
                                            vbCrLf & vbCrLf & _
                                            "A instalação " & sender.Text & " não existe!" & _
                                            vbCrLf & _
                                            vbCrLf & _
                                            " Tente Outro.", _
                                            Default_MessageBox_System, _
                                            MessageBoxButtons.OK, _
                                            MessageBoxIcon.Information)

                            ' Calls Localizar again for the unit already in Txt_Id. This is
                            ' skipped when Txt_Id is 0, so on a blank form the message is the only
                            ' effect.
                            If Txt_Id.Text > 0 Then
                                ' Here Localizar runs without the idbl_Ctrl_Ids check used in the
                                ' found-code branch, so the displayed unit is reloaded even when
                                ' its id equals the captured one.
                                Call Localizar(Convert.ToDouble(Txt_Id.Text), "")
                            End If
                        End If
                    Else
                        ' Create mode branch. Any positive id means the code is taken, and the
                        ' message reports that unit's id.
                        If ldbl_reg_id > 0 Then
                            ' In create mode the message shows the id of the unit that already
                            ' holds the code. The Error icon separates it from the edit-mode
                            ' notice.
                            MessageBox.Show("Unidade Regulador:" & _
                                        vbCrLf & vbCrLf & _
                                        "A instalação " & sender.Text & " já existe!" & _
                                        vbCrLf & _
                                        vbCrLf & _
                                        "Código: " & ldbl_reg_id & _
                                        vbCrLf & _
                                        vbCrLf & _
                                        "Tente Outro.", _
                                        Default_MessageBox_System, _
                                        MessageBoxButtons.OK, _
                                        MessageBoxIcon.Error)

                            ' Clearing the box and selecting it again returns focus here. The
                            ' duplicate code cannot be carried into the new record without being
                            ' retyped.
                            sender.Clear()
                            ' Because the box was cleared first, leaving it again without typing
                            ' finds empty text, and the checks above skip every lookup.
                            sender.Select()

                        End If

                    End If

                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' Captures the id on entry so the lookup handlers can tell whether it changed. SelectAll makes
    ''' typing replace the whole id.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Operacao_Regulador.GotFocus, _
                                                                                             Txt_Id_Situacao_Un_Regulador.GotFocus, _
                                                                                             Txt_Id_Tipo_Unidade.GotFocus, _
                                                                                             Txt_Id_Tipo_Grupo_Tensao.GotFocus, _
                                                                                             Txt_Id_Tipo_Fase_Conexao.GotFocus, _
                                                                                             Txt_Id_Tipo_Tensao.GotFocus, _
                                                                                             Txt_Id_Tipo_Classe_Tensao.GotFocus, _
                                                                                             Txt_Id_Conjunto_Eletrico.GotFocus, _
                                                                                             Txt_Id_Regiao.GotFocus, _
                                                                                             Txt_Id_Alimentador.GotFocus, _
                                                                                             Txt_Id_Proprietario.GotFocus, _
                                                                                             Txt_Id_Subestacao.GotFocus, _
                                                                                             Txt_Id.GotFocus, _
                                                                                             Txt_Id_Tipo_Potencia_Aparente.GotFocus, _
                                                                                             Txt_Id_Tipo_Corrente.GotFocus, _
                                                                                             Txt_Id_Tipo_Ligacao_Regulador.GotFocus, _
                                                                                             Txt_Id_Relacao_Corrente_Primario.GotFocus, _
                                                                                             Txt_Id_Relacao_Corrente_Secundario.GotFocus, _
                                                                                             Txt_Id_Relacao_Potencia_Primario.GotFocus, _
                                                                                             Txt_Id_Tipo_Temporizador_Regulador.GotFocus, _
                                                                                             Txt_Id_Distribuidora.GotFocus, _
                                                                                             Txt_Id_Relacao_Potencia_Secundario.GotFocus
        ' idbl_Ctrl_Ids is one field shared by all of these boxes, Txt_Id included, so it holds
        ' the value of whichever box got focus last. The LostFocus handlers compare against that
        ' single value.
        If ibln_control_search Then
            ' Selecting all the text means the first key typed replaces the old id instead of
            ' appending to it.
            sender.SelectAll()
            ' Non-numeric text is stored as 0, so leaving a blank box and then typing a positive
            ' id still counts as a change.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    ''' <summary>
    ''' Key filtering for all id boxes and for several whole-number fields, including both positions
    ''' and the Fixar and Angulo boxes. It runs without checking ibln_control_search.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id_Tipo_Operacao_Regulador.KeyPress, _
                                                                                                                           Txt_Id_Situacao_Un_Regulador.KeyPress, _
                                                                                                                           Txt_Id_Tipo_Unidade.KeyPress, _
                                                                                                                           Txt_Id_Tipo_Grupo_Tensao.KeyPress, _
                                                                                                                           Txt_Id_Tipo_Fase_Conexao.KeyPress, _
                                                                                                                           Txt_Id_Tipo_Tensao.KeyPress, _
                                                                                                                           Txt_Id_Tipo_Classe_Tensao.KeyPress, _
                                                                                                                           Txt_Id_Conjunto_Eletrico.KeyPress, _
                                                                                                                           Txt_Id_Regiao.KeyPress, _
                                                                                                                           Txt_Id_Alimentador.KeyPress, _
                                                                                                                           Txt_Id_Proprietario.KeyPress, _
                                                                                                                           Txt_Id_Subestacao.KeyPress, _
                                                                                                                           Txt_Id.KeyPress, _
                                                                                                                           Txt_Id_Tipo_Potencia_Aparente.KeyPress, _
                                                                                                                           Txt_Id_Tipo_Corrente.KeyPress, _
                                                                                                                           Txt_Id_Tipo_Ligacao_Regulador.KeyPress, _
                                                                                                                           Txt_Id_Relacao_Corrente_Primario.KeyPress, _
                                                                                                                           Txt_Id_Relacao_Corrente_Secundario.KeyPress, _
                                                                                                                           Txt_Id_Relacao_Potencia_Primario.KeyPress, _
                                                                                                                           Txt_Id_Tipo_Temporizador_Regulador.KeyPress, _
                                                                                                                           Txt_Id_Distribuidora.KeyPress, _
                                                                                                                           Txt_Id_Relacao_Potencia_Secundario.KeyPress, _
                                                                                                                           Txt_Qt_Degraus.KeyPress, _
                                                                                                                           Txt_Cq_Resistivo.KeyPress, _
                                                                                                                           Txt_Cq_Reativo.KeyPress, _
                                                                                                                           Txt_Posicao_2.KeyPress, _
                                                                                                                           Txt_Posicao_1.KeyPress, _
                                                                                                                           Txt_T_Fixar.KeyPress, _
                                                                                                                           Txt_D_Fixar.KeyPress, _
                                                                                                                           Txt_T_Angulo.KeyPress, _
                                                                                                                           Txt_D_Angulo.KeyPress
        ' Only the typed character and ControlChars.NullChar are passed, unlike Decimal_Only
        ' further down, which receives the sender and the whole event args.
        Call Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    ''' <summary>
    ''' F3 on a reference id box runs that table's search. The search button is found by replacing
    ''' CO_TextBox_Id with CO_Button_Search in the box name. The method named by
    ''' CO_Method_Button_Search_Sub_Tables is then called late-bound with that button as the sender.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id_Tipo_Operacao_Regulador.KeyDown, _
                                                                                                                         Txt_Id_Situacao_Un_Regulador.KeyDown, _
                                                                                                                         Txt_Id_Tipo_Unidade.KeyDown, _
                                                                                                                         Txt_Id_Tipo_Grupo_Tensao.KeyDown, _
                                                                                                                         Txt_Id_Tipo_Fase_Conexao.KeyDown, _
                                                                                                                         Txt_Id_Tipo_Tensao.KeyDown, _
                                                                                                                         Txt_Id_Tipo_Classe_Tensao.KeyDown, _
                                                                                                                         Txt_Id_Conjunto_Eletrico.KeyDown, _
                                                                                                                         Txt_Id_Regiao.KeyDown, _
                                                                                                                         Txt_Id_Alimentador.KeyDown, _
                                                                                                                         Txt_Id_Proprietario.KeyDown, _
                                                                                                                         Txt_Id_Subestacao.KeyDown, _
                                                                                                                         Txt_Id_Tipo_Potencia_Aparente.KeyDown, _
                                                                                                                         Txt_Id_Tipo_Corrente.KeyDown, _
                                                                                                                         Txt_Id_Tipo_Ligacao_Regulador.KeyDown, _
                                                                                                                         Txt_Id_Relacao_Corrente_Primario.KeyDown, _
                                                                                                                         Txt_Id_Relacao_Corrente_Secundario.KeyDown, _
                                                                                                                         Txt_Id_Relacao_Potencia_Primario.KeyDown, _
                                                                                                                         Txt_Id_Tipo_Temporizador_Regulador.KeyDown, _
                                                                                                                         Txt_Id_Distribuidora.KeyDown, _
                                                                                                                         Txt_Id_Relacao_Potencia_Secundario.KeyDown
        ' Stays Nothing unless a Button is found. When several match, the last one found is kept,
        ' as in the registration handler.
        Dim lbtn_search As Button = Nothing

        ' Only F3 is acted on, and every other key reaches the box unchanged.
        If e.KeyCode = Keys.F3 Then
            ' Keeps F3 from reaching the text box itself.
            e.SuppressKeyPress = True

            ' Example of the swap: if the box name holds CO_TextBox_Id followed by a table suffix,
            ' the search looks for the control whose name holds CO_Button_Search followed by that
            ' same suffix, in nested containers too.
            Dim larr_field_list() As Control = Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)

            ' Runs zero times when no control has the derived name.
            For lint_i As Integer = 0 To larr_field_list.Length - 1
                Dim lbtn_item As Button = CType(larr_field_list(lint_i), Button)

                If TypeOf lbtn_item Is Button Then
                    ' A later Button match replaces an earlier one.
                    lbtn_search = lbtn_item
                End If
            Next

            ' CallByName resolves the method by name at run time, and late binding reaches Public
            ' members. Btn_Localiza_Sub_Tabelas_Click is the only Public handler in this file. The
            ' found button goes into the sender slot, so a search handler sees the button rather
            ' than the text box.
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, lbtn_search, e)
        End If
    End Sub

    ''' <summary>
    ''' F3 on the unit id uses the toolbar Localizar button, not a reference-table search.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' Txt_Id is not in the reference-table KeyDown list, so only this handler acts on its F3.
        If e.KeyCode = Keys.F3 Then
            ' Suppressing the key keeps F3 from reaching Txt_Id itself.
            e.SuppressKeyPress = True
            ' The toolbar item's Click handler decides what the unit search does. Nothing else
            ' happens here.
            Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the number of phases whenever the connection phase id text changes, including
    ''' changes made by lookups while searching is enabled.
    ''' </summary>
    Private Sub Txt_Id_Tipo_Fase_Conexao_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Fase_Conexao.TextChanged
        ' TextChanged fires for typed and programmatic changes alike, so a lookup that fills this
        ' box also recomputes phases when searching is enabled.
        If ibln_control_search Then
            ' Self_Number_Phases is called with no arguments, so it works from the form's own
            ' controls.
            Call Self_Number_Phases()
        End If
    End Sub

#End Region

#Region "Grid - Eventos"

#End Region

#Region "Outros Campos Eventos"

    ''' <summary>
    ''' Shared GotFocus for plain and whole-number fields. Txt_Instalacao appears here and also in
    ''' its LostFocus and TextChanged handlers, and each of these does its own part.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, _
                                                                                                   Txt_Instalacao.GotFocus, _
                                                                                                   Txt_Nr_Placa.GotFocus, _
                                                                                                   Txt_Qt_Degraus.GotFocus, _
                                                                                                   Txt_Cq_Resistivo.GotFocus, _
                                                                                                   Txt_Cq_Reativo.GotFocus, _
                                                                                                   Txt_Cq_Resistivo_Polo.GotFocus, _
                                                                                                   Txt_Cq_Reativo_Polo.GotFocus, _
                                                                                                   Txt_Posicao_2.GotFocus, _
                                                                                                   Txt_Posicao_1.GotFocus, _
                                                                                                   Txt_T_Fixar.GotFocus, _
                                                                                                   Txt_D_Fixar.GotFocus, _
                                                                                                   Txt_T_Angulo.GotFocus, _
                                                                                                   Txt_D_Angulo.GotFocus
        ' While ibln_control_search is False, focus does not change the selection.
        If ibln_control_search Then
            ' SelectAll on entry means typing replaces the whole field value.
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Reformats the description with Get_First_ToUpper each time the field is left.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        ' Only Txt_Descricao is wired to this handler, despite its general name.
        If ibln_control_search Then
            ' The text is replaced with the result of Get_First_ToUpper, with False passed as its
            ' second argument, so the description is rewritten every time the box is left.
            sender.text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    ''' <summary>
    ''' All these fields share Decimal_Only with the limits 19 and 2. Changing them here changes
    ''' every field in the list.
    ''' </summary>
    Private Sub Other_Fields_Numeric_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_F_Noy.KeyPress, _
                                                                                                                                      Txt_F_Nox.KeyPress, _
                                                                                                                                      Txt_Fx_Bloqueio.KeyPress, _
                                                                                                                                      Txt_Temporizacao.KeyPress, _
                                                                                                                                      Txt_Insensibilidade.KeyPress, _
                                                                                                                                      Txt_Fx_Regulacao.KeyPress, _
                                                                                                                                      Txt_Vl_R.KeyPress, _
                                                                                                                                      Txt_Vl_Xhl.KeyPress, _
                                                                                                                                      Txt_Vl_Minima_Tensao.KeyPress, _
                                                                                                                                      Txt_Vl_Maxima_Tensao.KeyPress, _
                                                                                                                                      Txt_C_Nox.KeyPress, _
                                                                                                                                      Txt_C_Noy.KeyPress, _
                                                                                                                                      Txt_T_Noy.KeyPress, _
                                                                                                                                      Txt_T_Nox.KeyPress, _
                                                                                                                                      Txt_D_Noy.KeyPress, _
                                                                                                                                      Txt_D_Nox.KeyPress
        ' The sender and full event args are passed, so Decimal_Only can judge the key against the
        ' box's current text. Integer_Only, used above, gets only the character.
        Call Decimal_Only(sender, e, 19, 2)
    End Sub

    ''' <summary>
    ''' Applies the display format from the control's tag when the field is left. The GotFocus
    ''' handler below undoes it for editing.
    ''' </summary>
    Private Sub Other_Fields_Numeric_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_F_Noy.LostFocus, _
                                                                                                            Txt_F_Nox.LostFocus, _
                                                                                                            Txt_Fx_Bloqueio.LostFocus, _
                                                                                                            Txt_Temporizacao.LostFocus, _
                                                                                                            Txt_Insensibilidade.LostFocus, _
                                                                                                            Txt_Fx_Regulacao.LostFocus, _
                                                                                                            Txt_Vl_R.LostFocus, _
                                                                                                            Txt_Vl_Xhl.LostFocus, _
                                                                                                            Txt_Vl_Minima_Tensao.LostFocus, _
                                                                                                            Txt_Vl_Maxima_Tensao.LostFocus, _
                                                                                                            Txt_C_Nox.LostFocus, _
                                                                                                            Txt_C_Noy.LostFocus, _
                                                                                                            Txt_T_Noy.LostFocus, _
                                                                                                            Txt_T_Nox.LostFocus, _
                                                                                                            Txt_D_Noy.LostFocus, _
                                                                                                            Txt_D_Nox.LostFocus
        ' Formatting on leave is skipped while ibln_control_search is False.
        If ibln_control_search Then
            ' Format_Number_Tag reads the format from each control, so these fields can show
            ' different formats although they share one handler.
            Call Format_Number_Tag(sender)
        End If
    End Sub

    ''' <summary>
    ''' Pairs with Other_Fields_Numeric_LostFocus over the same sixteen boxes: the display format is
    ''' applied on leave and stripped here on entry, so editing starts from a plain number.
    ''' </summary>
    Private Sub Other_Fields_Numeric_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_F_Noy.GotFocus, _
                                                                                                           Txt_F_Nox.GotFocus, _
                                                                                                           Txt_Fx_Bloqueio.GotFocus, _
                                                                                                           Txt_Temporizacao.GotFocus, _
                                                                                                           Txt_Insensibilidade.GotFocus, _
                                                                                                           Txt_Fx_Regulacao.GotFocus, _
                                                                                                           Txt_Vl_R.GotFocus, _
                                                                                                           Txt_Vl_Xhl.GotFocus, _
                                                                                                           Txt_Vl_Minima_Tensao.GotFocus, _
                                                                                                           Txt_Vl_Maxima_Tensao.GotFocus, _
                                                                                                           Txt_C_Nox.GotFocus, _
                                                                                                           Txt_C_Noy.GotFocus, _
                                                                                                           Txt_T_Noy.GotFocus, _
                                                                                                           Txt_T_Nox.GotFocus, _
                                                                                                           Txt_D_Noy.GotFocus, _
                                                                                                           Txt_D_Nox.GotFocus
        ' Example: a formatted value that IsNumeric accepts, such as "12.50" in a culture with a
        ' dot decimal separator, becomes 12.5 and is written back as "12.5". Text that IsNumeric
        ' rejects is written as "0".
        If ibln_control_search Then
            ' Text that IsNumeric accepts is written back as a plain number, removing the display
            ' format. Any other text becomes 0.
            sender.Text = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
            ' The select runs after the rewrite, because assigning Text resets the selection.
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Both boxes are wired here, but only a substation change acts: it resets the feeder id to 0.
    ''' This handler ignores ibln_control_search, so it also fires when the substation is filled
    ''' programmatically. The feeder must therefore be filled after the substation, or it is wiped.
    ''' </summary>
    Private Sub Txt_Rule_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id_Alimentador.TextChanged, _
                                                                                                         Txt_Id_Subestacao.TextChanged
        ' The table name is taken from the sender's name each time, so this relies on both boxes
        ' following the shared naming pattern.
        Dim lstr_Table_Name As String = Normalize_Table_Name(sender.Name.ToString)

        ' Only a match with CO_Table_Subestacao leads to the reset. Other table names leave the
        ' feeder box as it is.
        If lstr_Table_Name = CO_Table_Subestacao Then
            ' Setting "0" raises TextChanged on Txt_Id_Alimentador, which runs this handler again
            ' for the feeder. If the feeder already shows "0", the text does not change and no
            ' further event fires.
            Txt_Id_Alimentador.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' Ctrl+V replaces the whole field, and only when the clipboard text is numeric. Ctrl+C copies
    ''' the whole field regardless of the selection.
    ''' </summary>
    Private Sub Other_Fields_Numeric_Transfer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_F_Noy.KeyDown, _
                                                                                                                                    Txt_F_Nox.KeyDown, _
                                                                                                                                    Txt_C_Nox.KeyDown, _
                                                                                                                                    Txt_C_Noy.KeyDown, _
                                                                                                                                    Txt_T_Noy.KeyDown, _
                                                                                                                                    Txt_T_Nox.KeyDown, _
                                                                                                                                    Txt_D_Noy.KeyDown, _
                                                                                                                                    Txt_D_Nox.KeyDown
        ' Holds the clipboard text between the ContainsText check and the numeric test.
        Dim ltxt_value As String = String.Empty

        ' Modifiers must equal Keys.Control exactly, so Ctrl+Shift+V or Ctrl+Alt+C are not handled
        ' here.
        If e.Modifiers = Keys.Control Then
            If e.KeyCode = Keys.V Then
                ' ContainsText guards GetText, so a clipboard holding no text leaves the field
                ' unchanged.
                If Clipboard.ContainsText Then
                    ltxt_value = Clipboard.GetText

                    ' Example: a clipboard holding "12" replaces the field with "12", and "12 kV"
                    ' fails IsNumeric and the field is kept.
                    If IsNumeric(ltxt_value) Then
                        ' The whole field is replaced, not only the selection, and the text is
                        ' pasted without applying the tag format.
                        sender.text = ltxt_value
                    End If

                End If

            ElseIf e.KeyCode = Keys.C Then
                ' Clipboard.SetText rejects an empty string, so the length check also keeps that
                ' call from failing. An empty field leaves the clipboard as it was.
                If sender.Text.ToString.Length > 0 Then Clipboard.SetText(sender.Text)
            End If

        End If

    End Sub

    ''' <summary>
    ''' After each date change, sends a Right arrow keystroke to whichever control has focus. This
    ''' moves the picker on to its next date part.
    ''' </summary>
    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dtp_Dt_Instalacao.ValueChanged, _
                                                                                                                                     Dtp_Dt_Desativacao.ValueChanged
        ' ValueChanged fires for programmatic changes too, and this handler does not check
        ' ibln_control_search, so setting either date in code also sends the keystroke to the
        ' focused control.
        SendKeys.Send("{Right}")
    End Sub

    ''' <summary>
    ''' Only the installation box and the apparent power type id rebuild the label. Editing the
    ''' description box alone does not.
    ''' </summary>
    Private Sub Txt_Self_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Instalacao.TextChanged, _
                                                                                                          Txt_Id_Tipo_Potencia_Aparente.TextChanged
        ' While ibln_control_search is False, these changes do not rebuild the label.
        If ibln_control_search Then
            ' Runs on every keystroke in Txt_Instalacao, so the label follows the code as it is
            ' typed.
            Call Self_Description()
        End If
    End Sub

    ''' <summary>
    ''' Reads Txt_Ds_Tipo_Potencia_Aparente rather than the id box that triggered it, so the label
    ''' uses the description text present at the moment of the call. The text is rebuilt from
    ''' scratch on each call.
    ''' </summary>
    Private Sub Self_Description()

        ' Example: installation "R102" with description "300 kVA" gives "R102 300 kVA". An empty
        ' installation leaves a leading space.
        Txt_Texto.Text = Txt_Instalacao.Text & " " & Txt_Ds_Tipo_Potencia_Aparente.Text
        ' Repaints the label box immediately rather than waiting for the next paint cycle.
        Txt_Texto.Refresh()

    End Sub

#End Region

End Class
