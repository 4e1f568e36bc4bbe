' Loads a consumer unit record into this form and keeps its linked panels and input boxes
' consistent while the user edits. Localizar fills the main fields through Search, then refreshes
' the Ramal_Ligacao and meter panels, which the Upd_* methods and Localizar_Sub_Tabelas also
' refresh after a lookup. The flag ibln_control_search is the shared gate: it is False while
' Localizar writes into controls, and most focus and TextChanged handlers do nothing until it is
' True again. idbl_Ctrl_Ids holds the id seen when a box got focus, so Txt_Id_LostFocus only
' searches again when the typed id differs from it.
Imports Falcon_Rel
Imports Falcon_Sys
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos

Partial Public Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

#Region "Propertys"


#End Region
#Region "Funções Gerais"
    ''' <summary>
    ''' Loads the record with the given id, or moves by Navigate_Type, then derives the extra fields
    ''' from what Search wrote. Search's result picks the path: 1 fills the linked panels and
    ''' control values, and 0 resets Txt_Id to zero. Any value from 0 up also reapplies the toolbar
    ''' button rule, while -1 skips both. The owner lock, the handler flag and the address state are
    ''' set on every path.
    ''' </summary>
    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")
        Dim lint_index As Integer = -1
        ' Handlers stay off while Search fills the controls. Otherwise, for example, loading
        ' Txt_Id_Subestacao would fire Txt_Rule_TextChanged and zero the loaded
        ' Txt_Id_Alimentador.
        ibln_control_search = False

        ' Reads from istr_View_Name unless it is blank, in which case istr_Table_Name is used. A
        ' Nothing owner criterion is passed as an empty string.
        lint_index = Search(Me, ICtrl_Fields_Control_Search,
                            CStr(IIf(istr_View_Name.Trim.Length = 0,
                                     istr_Table_Name,
                                     istr_View_Name)),
                            Id, CStr(IIf(IsNothing(icls_Parameters_Forms.Criterion_Owner), "", icls_Parameters_Forms.Criterion_Owner)),
                            Navigate_Type)
        If lint_index > -1 Then
            If lint_index = 1 Then
                ' Records the loaded id so that leaving Txt_Id without changing it does not run
                ' the search again. Non-numeric text counts as 0.
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
                Call Localizar_Dados_Ramal_Ligacao()
                Call Localizar_Dados_Medidor()
                ' ilng_eq_medidor is taken from the box only while it is still 0, so a non-zero
                ' value already held survives a reload. ilng_ramal_ligacao, by contrast, is
                ' overwritten on every successful load.
                If ilng_eq_medidor = 0 Then ilng_eq_medidor = CLng(IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0))
                ilng_ramal_ligacao = CLng(IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0))
                ' Once a record is loaded, Txt_Id_Ponto_Notavel becomes read-only and gets the
                ' ButtonFace colour.
                Txt_Id_Ponto_Notavel.ReadOnly = True
                Txt_Id_Ponto_Notavel.BackColor = SystemColors.ButtonFace
                ' Plain text concatenation with no separator: Zona "1", Livro "22" and Conta "333"
                ' give "122333".
                istr_zlc_ctrl = Txt_Zona.Text & Txt_Livro.Text & Txt_Conta.Text
            ElseIf lint_index = 0 Then
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If

        ' With an owner criterion present, Txt_Id stays disabled whatever Search returned, so the
        ' id cannot be retyped.
        If CStr(IIf(IsNothing(icls_Parameters_Forms.Criterion_Owner), "", icls_Parameters_Forms.Criterion_Owner)).Trim.Length > 0 Then Txt_Id.Enabled = False
        ibln_control_search = True
        ' Runs after the flag is restored, so the address clear state reflects the freshly loaded
        ' fields.
        Call Set_Enable_Clear_Address(Me)
    End Sub
    ''' <summary>
    ''' Reloads one sub-table's fields for the given id. Backticks are stripped from Table_Name
    ''' before any comparison or control lookup. When Valid_Table_Cep accepts the name, the address
    ''' path is used instead: "cep_" is prefixed, the criterion comes from
    ''' Get_Criterion_Query_Address, and the dependent address fields are cleared and their enable
    ''' state is recomputed.
    ''' </summary>
    Public Sub Localizar_Sub_Tabelas(Id As Double, Table_Name As String)
        If Valid_Table_Cep(Table_Name) = False Then
            Call Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", "")), "", CO_Navigate_Broad)
        Else
            Call Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, "cep_" & Table_Name.Replace("`", "").ToString.ToLower),
                                          Get_Criterion_Query_Address(Me, ("cep_" & Table_Name.Replace("`", ""))), CO_Navigate_Broad)
            Call Set_Clear_Fields_Address(Me, "cep_" & Table_Name.Replace("`", ""))
            Call Set_Enable_Clear_Address(Me)
        End If
        ' Loading the Ramal_Ligacao or meter sub-table also refreshes its detail panel, as
        ' Localizar does.
        If Table_Name.Replace("`", "") = CO_Table_Ramal_Ligacao Then
            Call Localizar_Dados_Ramal_Ligacao()
        ElseIf Table_Name.Replace("`", "") = CO_Table_Eq_Medidor Then
            Call Localizar_Dados_Medidor()
        End If
    End Sub
    ''' <summary>
    ''' A positive id in Txt_Id_Ramal_Ligacao loads the view's fields into Pnl_Dados_Ramal_Ligacao
    ''' with the filter "`id` = n". For id 15 that filter is "`id` = 15". A zero, blank or
    ''' non-numeric id clears the panel's boxes and the unit count instead.
    ''' </summary>
    Public Sub Localizar_Dados_Ramal_Ligacao()
        If CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0)) > 0 Then
            Call Search_Sub_Table(Me, Get_Fields_Control(Pnl_Dados_Ramal_Ligacao, CO_View_Ramal_Ligacao), CO_View_Ramal_Ligacao, "`id` = " & CDbl(Txt_Id_Ramal_Ligacao.Text))
            ' Counts rows in the consumer-unit table name (backticks removed, "_dlo" appended)
            ' whose Ramal_Ligacao column equals this id, using the BD_Falcon connection. The count
            ' is shown in Txt_Qtd_Uc.
            Txt_Qtd_Uc.Text = Get_Count_Registry_Table(CO_Table_Un_Consumidor.Replace("`", "") & "_dlo", CO_Column_Id_Ramal_Ligacao & " = " & CDbl(Txt_Id_Ramal_Ligacao.Text), Clas_Main.Integracao.BD_Falcon)
        Else
            Txt_Id_Proprietario.Clear()
            Txt_Sg_Proprietario.Clear()
            Txt_Ds_Proprietario.Clear()
            Txt_Qt_Fases.Clear()
            Txt_Qt_Fios.Clear()
            Txt_Vl_Comprimento.Clear()
            Txt_Qtd_Uc.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for the meter: a positive id loads Pnl_Dados_Eq_Medidor from the meter view,
    ''' and anything else clears the two material boxes.
    ''' </summary>
    Public Sub Localizar_Dados_Medidor()
        If CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0)) > 0 Then
            Call Search_Sub_Table(Me, Get_Fields_Control(Pnl_Dados_Eq_Medidor, CO_View_Eq_Medidor), CO_View_Eq_Medidor, "`id` = " & CDbl(Txt_Id_Eq_Medidor.Text))
        Else
            Txt_Id_Material_Almox.Clear()
            Txt_Ds_Material_Almox.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Applies a Ramal_Ligacao chosen elsewhere: fills the three boxes, refreshes the panel, then
    ''' stores the id. An Id of 0 leaves the panel cleared.
    ''' </summary>
    Public Sub Upd_Id_Ramal_Ligacao(Id As Long, Sigla As String, Descricao As String)
        Txt_Id_Ramal_Ligacao.Text = Id
        Txt_Sg_Ramal_Ligacao.Text = Sigla
        Txt_Ds_Ramal_Ligacao.Text = Descricao

        Call Localizar_Dados_Ramal_Ligacao()
        ilng_ramal_ligacao = Id
    End Sub
    ''' <summary>
    ''' Applies a chosen meter to the three boxes and refreshes its panel. Unlike
    ''' Upd_Id_Ramal_Ligacao, it does not set ilng_eq_medidor.
    ''' </summary>
    Public Sub Upd_Id_Eq_Medidor(Id As Long, Sigla As String, Descricao As String)
        Txt_Id_Eq_Medidor.Text = Id
        Txt_Sg_Eq_Medidor.Text = Sigla
        Txt_Ds_Eq_Medidor.Text = Descricao

        Call Localizar_Dados_Medidor()
        '// The next meter movement starts from the meter now installed; a pending exchange keeps its meters to close its row.
        If Not icls_Parameters_Forms.Change_Eq_Meterage Then icls_Parameters_Forms.Id_Eq_Meterage_Old = 0 : icls_Parameters_Forms.Id_Eq_Meterage_New = 0
    End Sub
    ''' <summary>
    ''' Only writes the three boxes; no panel is refreshed and no field is updated.
    ''' </summary>
    Public Sub Upd_Id_Conjuto_Medicao(Id As Long, Sigla As String, Descricao As String)
        Txt_Id_Conjunto_Medicao.Text = Id
        Txt_Sg_Conjunto_Medicao.Text = Sigla
        Txt_Ds_Conjunto_Medicao.Text = Descricao
    End Sub

#End Region
#Region "Setar campos / Format Data / Tratar digitação"
    ''' <summary>
    ''' A positive id that differs from the one recorded on focus triggers Localizar, for example 12
    ''' to 13. Retyping 12 does nothing. A blank box becomes "0", while zero or non-numeric text is
    ''' left as typed.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Call Localizar(CDbl(sender.Text))
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub
    ''' <summary>
    ''' One focus handler serves Txt_Id and the lookup id boxes: it selects the text and records its
    ''' numeric value in idbl_Ctrl_Ids. Because every listed box overwrites that value, it always
    ''' reflects the box most recently focused.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus,
                                                                          Txt_Id_Tipo_Unidade_Consumidor.GotFocus,
                                                                          Txt_Id_Tipo_Classe.GotFocus, Txt_Id_Tipo_Classe_Sub.GotFocus,
                                                                          Txt_Id_Tipo_Grupo_Tensao.GotFocus, Txt_Id_Tipo_Grupo_Tarifario.GotFocus,
                                                                          Txt_Id_Situacao_Un_Consumidor.GotFocus, Txt_Id_Posicao_Un_Consumidor.GotFocus,
                                                                          Txt_Id_Alimentador.GotFocus, Txt_Id_Conjunto_Eletrico.GotFocus,
                                                                          Txt_Id_Subestacao.GotFocus, Txt_Id_Distribuidora.GotFocus,
                                                                          Txt_Id_Un_Transformador.GotFocus, Txt_Id_Tipo_Fase_Conexao.GotFocus,
                                                                          Txt_Id_Tipo_Tensao.GotFocus, Txt_Id_Regiao.GotFocus,
                                                                          Txt_Id_Cep_Uf.GotFocus, Txt_Id_Cep_Cidade.GotFocus,
                                                                          Txt_Id_Cep_Distrito.GotFocus, Txt_Id_Cep_Bairro.GotFocus,
                                                                          Txt_Id_Cep_Logradouro.GotFocus, Txt_Conta.GotFocus,
                                                                          Txt_Livro.GotFocus, Txt_Zona.GotFocus,
                                                                          Txt_Id_Tipo_Posto_Horario.GotFocus, Txt_Id_Tipo_Vip.GotFocus,
                                                                          Txt_Id_Ponto_Notavel.GotFocus, Txt_Posicao.GotFocus,
                                                                          Txt_Id_Proprietario.GotFocus, Txt_Id_Un_Seccionador.GotFocus,
                                                                          Txt_Id_Tipo_Sistema_Atendimento.GotFocus, Txt_Id_Conjunto_Medicao.GotFocus,
                                                                          Txt_Zlc.GotFocus
        If ibln_control_search = True Then
            sender.Focus()
            sender.Select()
            sender.SelectAll()
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    ''' <summary>
    ''' All listed boxes, including the T/D fixing and angle fields, share the same keystroke filter
    ''' through Integer_Only.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress,
                                                                                  Txt_Id_Tipo_Unidade_Consumidor.KeyPress,
                                                                                  Txt_Id_Tipo_Grupo_Tensao.KeyPress,
                                                                                  Txt_Id_Tipo_Classe_Sub.KeyPress, Txt_Id_Tipo_Classe.KeyPress,
                                                                                  Txt_Id_Tipo_Grupo_Tarifario.KeyPress, Txt_Id_Situacao_Un_Consumidor.KeyPress,
                                                                                  Txt_Id_Posicao_Un_Consumidor.KeyPress, Txt_Id_Alimentador.KeyPress,
                                                                                  Txt_Id_Conjunto_Eletrico.KeyPress, Txt_Id_Subestacao.KeyPress,
                                                                                  Txt_Id_Distribuidora.KeyPress, Txt_Id_Un_Transformador.KeyPress,
                                                                                  Txt_Id_Tipo_Fase_Conexao.KeyPress, Txt_Id_Tipo_Tensao.KeyPress,
                                                                                  Txt_Id_Regiao.KeyPress, Txt_Id_Cep_Uf.KeyPress,
                                                                                  Txt_Id_Cep_Cidade.KeyPress, Txt_Id_Cep_Distrito.KeyPress,
                                                                                  Txt_Id_Cep_Bairro.KeyPress, Txt_Id_Cep_Logradouro.KeyPress,
                                                                                  Txt_T_Fixar.KeyPress, Txt_D_Fixar.KeyPress,
                                                                                  Txt_T_Angulo.KeyPress, Txt_D_Angulo.KeyPress,
                                                                                  Txt_Conta.KeyPress, Txt_Livro.KeyPress,
                                                                                  Txt_Zona.KeyPress, Txt_Id_Tipo_Posto_Horario.KeyPress,
                                                                                  Txt_Id_Tipo_Vip.KeyPress, Txt_Id_Ponto_Notavel.KeyPress,
                                                                                  Txt_Posicao.KeyPress, Txt_Id_Proprietario.KeyPress,
                                                                                  Txt_Id_Un_Seccionador.KeyPress, Txt_Id_Tipo_Sistema_Atendimento.KeyPress,
                                                                                  Txt_Id_Conjunto_Medicao.KeyPress, Txt_Zlc.KeyPress
        Call Integer_Only(e.KeyChar)
    End Sub
    ''' <summary>
    ''' F3 on a lookup id box opens that field's search button. The button is found by name, and the
    ''' field's search is run late-bound through the method named in
    ''' CO_Method_Button_Search_Sub_Tables, passing that button and the key arguments.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Cep_Logradouro.KeyDown, Txt_Id_Cep_Bairro.KeyDown,
                                                                                        Txt_Id_Cep_Distrito.KeyDown, Txt_Id_Cep_Cidade.KeyDown,
                                                                                        Txt_Id_Cep_Uf.KeyDown, Txt_Id_Tipo_Tensao.KeyDown,
                                                                                        Txt_Id_Tipo_Fase_Conexao.KeyDown, Txt_Id_Un_Transformador.KeyDown,
                                                                                        Txt_Id_Distribuidora.KeyDown, Txt_Id_Subestacao.KeyDown,
                                                                                        Txt_Id_Alimentador.KeyDown, Txt_Id_Conjunto_Eletrico.KeyDown,
                                                                                        Txt_Id_Posicao_Un_Consumidor.KeyDown, Txt_Id_Situacao_Un_Consumidor.KeyDown,
                                                                                        Txt_Id_Tipo_Grupo_Tarifario.KeyDown, Txt_Id_Tipo_Classe.KeyDown,
                                                                                        Txt_Id_Tipo_Classe_Sub.KeyDown, Txt_Id_Tipo_Grupo_Tensao.KeyDown,
                                                                                        Txt_Id_Tipo_Unidade_Consumidor.KeyDown, Txt_Id_Regiao.KeyDown,
                                                                                        Txt_Id_Tipo_Posto_Horario.KeyDown, Txt_Id_Tipo_Vip.KeyDown,
                                                                                        Txt_Id_Ponto_Notavel.KeyDown, Txt_Id_Ramal_Ligacao.KeyDown,
                                                                                        Txt_Id_Proprietario.KeyDown, Txt_Id_Un_Seccionador.KeyDown,
                                                                                        Txt_Id_Tipo_Sistema_Atendimento.KeyDown, Txt_Id_Tipo_Padrao_Medicao.KeyDown,
                                                                                        txt_id_conjunto_medicao.KeyDown
        Dim lcls_button_search As Button = Nothing
        If e.KeyCode = Keys.F3 Then
            ' Stops F3 from also reaching the text box as a keystroke.
            e.SuppressKeyPress = True

            ' The button name is the box name with CO_TextBox_Id replaced by CO_Button_Search,
            ' searched through nested containers. If no control matches, Nothing is passed on to
            ' the search method.
            For Each lctrl_control As Button In Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)
                If TypeOf (lctrl_control) Is Button Then
                    lcls_button_search = lctrl_control
                End If
            Next

            Call CallByName(Me, CO_Method_Button_Search_Sub_Tables, vbMethod, lcls_button_search, e)
        End If
    End Sub
    ''' <summary>
    ''' Address boxes recompute the clear-address state after every key release, not just when focus
    ''' leaves.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Id_Cep_Logradouro.KeyUp, Txt_Id_Cep_Bairro.KeyUp,
                                                                                      Txt_Id_Cep_Distrito.KeyUp, Txt_Id_Cep_Cidade.KeyUp,
                                                                                      Txt_Id_Cep_Uf.KeyUp
        Call Set_Enable_Clear_Address(Me)
    End Sub
    ''' <summary>
    ''' F3 in the main id box goes to the toolbar's Localizar button rather than a sub-table search.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Free-text and T/D fields only select their contents on focus; they record no id.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Nr_Endereco.GotFocus,
                                                                                Txt_Descricao.GotFocus, Txt_Complemento_Endereco.GotFocus,
                                                                                Txt_T_Fixar.GotFocus, Txt_D_Fixar.GotFocus,
                                                                                Txt_T_Angulo.GotFocus, Txt_D_Angulo.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' The coordinate boxes all use the same decimal filter, with 19 and 2 passed as its limits.
    ''' </summary>
    Private Sub Other_Fields_Numeric_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_F_Nox.KeyPress, Txt_F_Noy.KeyPress,
                                                                                                Txt_D_Nox.KeyPress, Txt_D_Noy.KeyPress,
                                                                                                Txt_T_Nox.KeyPress, Txt_T_Noy.KeyPress
        Call Decimal_Only(sender, e, 19, 2)
    End Sub
    ''' <summary>
    ''' After Format_Number_Tag runs, Txt_Distancia is recomputed from the F and D coordinate pairs.
    ''' If any of the four is zero or non-numeric, the previous distance is left in place rather
    ''' than cleared. The T pair never feeds this distance.
    ''' </summary>
    Private Sub Other_Fields_Numeric_LostFocus(sender As Object, e As EventArgs) Handles Txt_F_Nox.LostFocus, Txt_F_Noy.LostFocus,
                                                                                         Txt_D_Nox.LostFocus, Txt_D_Noy.LostFocus,
                                                                                         Txt_T_Nox.LostFocus, Txt_T_Noy.LostFocus
        If ibln_control_search = True Then
            Format_Number_Tag(sender)
            If CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) > 0 AndAlso
               CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) > 0 AndAlso
               CDbl(IIf(IsNumeric(Txt_D_Nox.Text), Txt_D_Nox.Text, 0)) > 0 AndAlso
               CDbl(IIf(IsNumeric(Txt_D_Noy.Text), Txt_D_Noy.Text, 0)) > 0 Then Txt_Distancia.Text = Clas_Main.Calc_Meters_XY(Txt_F_Nox.Text, Txt_F_Noy.Text, Txt_D_Nox.Text, Txt_D_Noy.Text)
        End If
    End Sub
    Private Sub Other_Fields_Numeric_GotFocus(sender As Object, e As EventArgs) Handles Txt_F_Nox.GotFocus, Txt_F_Noy.GotFocus,
                                                                                        Txt_D_Nox.GotFocus, Txt_D_Noy.GotFocus,
                                                                                        Txt_T_Nox.GotFocus, Txt_T_Noy.GotFocus
        If ibln_control_search = True Then
            ' Replaces the text with its CDbl value, so non-numeric text becomes "0" before the
            ' whole value is selected.
            sender.Text = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Cascading reset: a new Subestacao id sets Alimentador to 0. That change fires this same
    ''' handler for Alimentador, which in turn zeroes Un_Transformador. While Localizar loads the
    ''' form, the flag stops this chain from wiping loaded values.
    ''' </summary>
    Private Sub Txt_Rule_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Alimentador.TextChanged, Txt_Id_Subestacao.TextChanged
        If ibln_control_search = True Then
            Dim lstr_table_name = Normalize_Table_Name(sender.Name.ToString)
            If lstr_table_name = CO_Table_Subestacao Then
                Txt_Id_Alimentador.Text = 0
            ElseIf lstr_table_name = CO_Table_Alimentador Then
                Txt_Id_Un_Transformador.Text = 0
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs on every change to the F coordinates. When both are positive and form a valid notable
    ''' point, a position still at Id_Un_Consumer_Position_Pending_Point is switched to
    ''' Id_Un_Consumer_Position_In_Turn_On, and its description fields are reloaded. The distance is
    ''' then recomputed under the same four-coordinate rule as the LostFocus handler.
    ''' </summary>
    Private Sub Txt_Position_Consumer_Unit_TextChanged(sender As Object, e As EventArgs) Handles Txt_F_Nox.TextChanged,
                                                                                                 Txt_F_Noy.TextChanged
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) > 0 AndAlso
               CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) > 0 Then
                If Falcon_Dic.IsValid_Notable_Point_XY(CDbl(Txt_F_Nox.Text), CDbl(Txt_F_Noy.Text)) Then
                    If CLng(IIf(IsNumeric(Txt_Id_Posicao_Un_Consumidor.Text), Txt_Id_Posicao_Un_Consumidor.Text, 0)) = Id_Un_Consumer_Position_Pending_Point Then
                        Txt_Id_Posicao_Un_Consumidor.Text = Id_Un_Consumer_Position_In_Turn_On

                        Call Search_Sub_Table_LostFocus(Me, Txt_Id_Posicao_Un_Consumidor,
                                                   Get_Control_Fields_Sub_Tables(Me, Txt_Id_Posicao_Un_Consumidor.Name,
                                                                                 True))
                    End If
                End If
            End If
            If CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) > 0 AndAlso
               CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) > 0 AndAlso
               CDbl(IIf(IsNumeric(Txt_D_Nox.Text), Txt_D_Nox.Text, 0)) > 0 AndAlso
               CDbl(IIf(IsNumeric(Txt_D_Noy.Text), Txt_D_Noy.Text, 0)) > 0 Then Txt_Distancia.Text = Clas_Main.Calc_Meters_XY(Txt_F_Nox.Text, Txt_F_Noy.Text, Txt_D_Nox.Text, Txt_D_Noy.Text)

        End If
    End Sub
    ''' <summary>
    ''' Exactly Ctrl (no Shift or Alt) plus V replaces the whole text with the clipboard, but only
    ''' when that text is numeric; anything else is ignored. Ctrl+C copies the whole text when it is
    ''' not empty.
    ''' </summary>
    Private Sub Other_Fields_Numeric_Transfer_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_F_Nox.KeyDown, Txt_F_Noy.KeyDown,
                                                                                            Txt_T_Nox.KeyDown, Txt_T_Noy.KeyDown,
                                                                                            Txt_D_Nox.KeyDown, Txt_D_Noy.KeyDown
        Dim lstr_content As String = String.Empty

        If e.Modifiers = Keys.Control Then
            If e.KeyCode = Keys.V Then

                If Clipboard.ContainsText = True Then
                    lstr_content = Clipboard.GetText
                    If IsNumeric(lstr_content) Then
                        sender.Text = lstr_content
                    End If
                End If
            ElseIf e.KeyCode = Keys.C Then
                If Not String.IsNullOrEmpty(CStr(sender.Text)) Then Clipboard.SetText(sender.Text)
            End If
        End If
    End Sub

#End Region

End Class
