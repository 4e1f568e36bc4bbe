' Handles the lifecycle, keyboard and toolbar events of the consumer-unit registration form. Every
' shortcut is routed to a toolbar button through PerformClick, and only when that button is
' enabled, so a key press runs exactly the same handler as a mouse click. Saving validates the
' record, saves it, and then branches on ibln_Form_Clients_Pending. For pending clients it
' registers unit, call-extension and meter movements and finalizes the pending client. Otherwise
' it updates the installed or returned situation of the equipment. Closing reverts pending state
' and asks the owner form to drop this form from its open-forms list.
Imports System.Windows
Imports System.Windows.Input
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup
Imports Falcon_Dic.Clas_Dmv
Imports Falcon_Dic.Clas_Gen
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Eventos_Verifica_Situacao_UC
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Query


Partial Public Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' MethodRevertAll runs on every close, whether the close came from the Fechar button, Ctrl+F,
    ''' Escape or the window frame. The owner is notified only when an owner exists and the method
    ''' name in the form parameters is not blank. A Nothing name is turned into "" first, so Trim
    ''' has a string to work on.
    ''' </summary>
    Private Sub Frm_Cadastro_Un_Consumidor_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call MethodRevertAll()

        'Exclui o form da lista de forms abertos
        If Not Owner Is Nothing AndAlso IIf(IsNothing(icls_Parameters_Forms.Method_Exclude_Form_List) = True, "", icls_Parameters_Forms.Method_Exclude_Form_List).Trim.Length > 0 Then
            ' CallByName resolves the method on the owner by name at run time and passes this form
            ' as its single argument. A name the owner does not have fails only here, at run time.
            CallByName(Owner, IIf(IsNothing(icls_Parameters_Forms.Method_Exclude_Form_List) = True, "", icls_Parameters_Forms.Method_Exclude_Form_List), CallType.Method, Me)
        End If
    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key moves through the records with the first, previous, next and last
    ''' buttons, and Ctrl+F3 runs find. The empty Alt and Shift branches make Ctrl+Alt and
    ''' Ctrl+Shift combinations do nothing.
    ''' </summary>
    Private Sub Frm_Cadastro_Un_Consumidor_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If e.Alt Then
            ElseIf e.Shift Then
            Else
                Select Case e.KeyCode
                    Case Keys.Up
                        ' The key is marked handled before the enabled check, so it is consumed
                        ' even when the target button is disabled.
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        ' Unlike the arrow keys, find also requires the button to be visible,
                        ' because that button may be hidden on this form.
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Un_Consumidor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ' ibln_control_search is cleared for as long as a shortcut runs, so any handler
            ' reached through PerformClick sees it as False. It is set back to True once the
            ' Select ends.
            ibln_control_search = False
            Select Case e.KeyCode

                Case Keys.A
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Atualizar.Visible Then Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()

                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.L
                    e.SuppressKeyPress = True
                    ' Plain And evaluates both sides, but with two Boolean properties the result
                    ' matches the AndAlso used by the other cases.
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.B
                    e.SuppressKeyPress = True

                Case Keys.P
                    e.SuppressKeyPress = True

                Case Keys.F
                    e.SuppressKeyPress = True
                    ' When Fechar is disabled the form is in an editing state, and the key clicks
                    ' the Novo button instead of closing. That button's caption is compared
                    ' against CO_Rule_New in its own Click handler, so the same button can act
                    ' differently depending on its current text.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    End If

                ' These keys are listed but not suppressed, so combinations such as Ctrl+C still
                ' reach the focused control with their normal behaviour.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        ElseIf e.Alt Then
        ElseIf e.Shift Then
        Else
            ibln_control_search = False
            Select Case e.KeyCode
                ' The plain function keys mirror the Ctrl shortcuts for new, find, refresh, save,
                ' print and delete, each under the same enabled and visible checks.
                Case Keys.F2
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.F3
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.F5
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Atualizar.Visible Then Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()

                Case Keys.F6
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.F7
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.F8
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.F10
                    ' F10 is swallowed with no action.
                    e.SuppressKeyPress = True

                Case Keys.F11
                    e.SuppressKeyPress = True
                    'Função criada para mandar capturar o número do fonte. Direcionado especialmente para pessoas desenvolvendo, para ficar mais fácil a visualização do número do fonte que está identificando determinado objeto.
                    If Btn_No_Fonte.Enabled AndAlso Btn_No_Fonte.Visible Then Execute_Capture(Btn_No_Fonte)

                Case Keys.F12
                    e.SuppressKeyPress = True
                    'Função criada para mandar capturar o desenho. Direcionado especialmente para pessoas desenvolvendo, para ficar mais fácil a visualização do número do fonte que está identificando determinado objeto.
                    If Btn_No_Desenho.Enabled AndAlso Btn_No_Desenho.Visible Then Execute_Capture(Btn_No_Desenho)

                Case Keys.Escape
                    ' Escape follows the same close-or-new rule as Ctrl+F. With Fechar enabled it
                    ' closes the form, and otherwise it clicks Novo when that button is available.
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    End If

                Case Keys.Enter
                    ' Enter moves focus forward through tab stops, including nested containers.
                    ' Because wrap is False, focus stays where it is on the last control instead
                    ' of jumping back to the first. The flag is set to True before the move, and
                    ' again after the Select ends.
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    Call SelectNextControl(Me.ActiveControl, True, True, True, False)

                Case Keys.F4
                ' F4 and F9 are listed with no action and are not suppressed.
                Case Keys.F9
            End Select
            ibln_control_search = True
        End If
    End Sub

    ''' <summary>
    ''' The toolbar takes focus on mouse entry only when the form itself holds focus. A child
    ''' control that is being edited keeps its focus.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes.MouseEnter
        If Me.Focused Then
            sender.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rule_Button_Registration_Default is called first and sets the toolbar state for the new
    ''' action. The caption check that follows reads sender.Text after that call has run. The
    ''' caption is lower-cased and stripped of the "&amp;" mnemonic, so "&amp;Novo" becomes "novo"
    ''' before it is compared with CO_Rule_New.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            ' When the caption differs from CO_Rule_New, default values are loaded and focus goes
            ' to the description. When it matches, focus goes to the Id field.
            ' Set_Enable_Clear_Address then runs in both cases.
            Call Initialize_Value_Default()
            If Txt_Descricao.Enabled = True Then Txt_Descricao.Focus()

        Else
            If Txt_Id.Enabled = True Then Txt_Id.Focus()

        End If
        Call Set_Enable_Clear_Address(Me)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lint_result As Integer = -1
        ' The Id falls back to 0 when the text is not numeric: "" gives 0 and "15" gives 15. The
        ' same value is used for Save and for Save_Reactivate.
        Dim ldbl_id_reject As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        Dim lbln_result As Boolean = True

        Dim larr_value_dmv_un_consumer As New Dmv_Parameters
        Dim wdgv_data As New DataGridView
        ' The wait form is created up front and disposed at the end of the handler on every path,
        ' including a failed validation.
        Dim frm_Wait As New Frm_Aguarde("")


        ' Nothing is saved unless Valid_Rules passes. When it fails, only the disposals at the end
        ' of the handler run.
        If Valid_Rules(True, True) = True Then

            ' For an existing pending client, the situation and position ids from the form
            ' parameters overwrite the text boxes before Save, so the saved record carries them.
            ' Their sigla and descricao are looked up by id, and this happens only when both ids
            ' are greater than zero.
            If ibln_Form_Clients_Pending Then
                If Not icls_Parameters_Forms.Client_New Then
                    'Atualiza se para o último status
                    If icls_Parameters_Forms.Id_Situation_Table > 0 AndAlso icls_Parameters_Forms.Id_Position_Table > 0 Then
                        Txt_Id_Situacao_Un_Consumidor.Text = icls_Parameters_Forms.Id_Situation_Table
                        Txt_Sg_Situacao_Un_Consumidor.Text = Get_Value_Field_Table("sigla", CO_Table_Situacao_Un_Consumidor, "`id` = " & icls_Parameters_Forms.Id_Situation_Table, "", Integracao.BD_Falcon, False, True)
                        Txt_Ds_Situacao_Un_Consumidor.Text = Get_Value_Field_Table("descricao", CO_Table_Situacao_Un_Consumidor, "`id` = " & icls_Parameters_Forms.Id_Situation_Table, "", Integracao.BD_Falcon, False, True)

                        Txt_Id_Posicao_Un_Consumidor.Text = icls_Parameters_Forms.Id_Position_Table
                        Txt_Sg_Posicao_Un_Consumidor.Text = Get_Value_Field_Table("sigla", CO_Table_Posicao_Un_Consumidor, "`id` = " & icls_Parameters_Forms.Id_Position_Table, "", Integracao.BD_Falcon, False, True)
                        Txt_Ds_Posicao_Un_Consumidor.Text = Get_Value_Field_Table("descricao", CO_Table_Posicao_Un_Consumidor, "`id` = " & icls_Parameters_Forms.Id_Position_Table, "", Integracao.BD_Falcon, False, True)

                        'Atualiza o FRM
                        Me.Update()
                    End If
                End If
            End If

            ' Save returns a code. 1 means the record was saved, and 2 means the record exists but
            ' is deactivated. Any other value ends the handler with no further action.
            lint_result = Save(Me, istr_Table_Name, ldbl_id_reject, False, Nothing, Nothing, Nothing, Nothing, "", "", ibln_Show_Message_Save)

            If lint_result = 1 Then
                ' The wait form is shown modelessly with this form as its owner, so the steps that
                ' follow run while it stays visible.
                If Not frm_Wait Is Nothing AndAlso Not frm_Wait.Visible Then
                    frm_Wait.Upd_Message("Aguarde, atualizando...", True)
                    frm_Wait.Show(Me)
                End If

                If ibln_Form_Clients_Pending Then
                    'Cria a movimentação à partir desta tela
                    frm_Wait.Upd_Message("Aguarde, gerando movimentação...", True)
                    ' No movements are generated when the form was opened for a call-extension
                    ' change. In every other pending case, Id_Pat_Det is fetched first, using the
                    ' region id (0 when the text is not numeric) and "ODI".
                    If Not icls_Parameters_Forms.Change_Call_Extension Then
                        'Pega o id_pat_det (Detalhes do protocolo de atendimento) do cliente que será utilizado para inserir os dados na OS
                        icls_Parameters_Forms.Id_Pat_Det = Get_Id_Pat_Det_Movement(icls_Parameters_Forms.Id_Pat, CLng(IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)), "ODI")

                        'Cadastra a moviemntação
                        If icls_Parameters_Forms.Client_New Or icls_Parameters_Forms.New_Connection Then

                            ' For a new client or a new connection, the turn-on movement of the
                            ' unit is registered first. Its result lbln_result gates every later
                            ' step, so one failure skips all the steps after it.
                            lbln_result = Add_Un_consumer_Dmv(CDbl(Txt_Id.Text), Dtp_Dt_Ligacao.Value, CO_Rule_Mov_Un_Consumer_Turn_On, Id_Un_Consumer_Situation_Turn_On, False, CDbl(Txt_Id_Regiao.Text), 0,
                            "", icls_Parameters_Forms.Id_Sequencia_Os, icls_Parameters_Forms.Protocol, icls_Parameters_Forms.SubProtocol, icls_Parameters_Forms.Id_Pat,
                            icls_Parameters_Forms.Id_Pat_Det, 0, 0, "", icls_Parameters_Forms.Id_Saida_Almox, IIf(IsNothing(icls_Parameters_Forms.Ds_Saida_Almox), "", icls_Parameters_Forms.Ds_Saida_Almox))

                            'Cadastro do eq.medidor
                            If Not icls_Parameters_Forms.Change_Eq_Meterage Then
                                'Cadastro do ramal de ligação
                                If CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0)) > 0 Then
                                    ' The call-extension movement and its link to the unit are
                                    ' registered only when the extension id is greater than zero
                                    ' and every step before it succeeded. For a meter change this
                                    ' step and the meter step are both skipped.
                                    If lbln_result Then lbln_result = Add_Call_Extension_Dmv(CDbl(Txt_Id_Ramal_Ligacao.Text), 0, CDbl(Txt_Id.Text), Dtp_Dt_Ligacao.Value, Nothing, CO_Rule_Mov_Eq_Install, 7, 0, False, CLng(Txt_Id_Regiao.Text), 0, 1,
                                     "", icls_Parameters_Forms.Id_Sequencia_Os, icls_Parameters_Forms.Protocol, icls_Parameters_Forms.SubProtocol, icls_Parameters_Forms.Id_Pat,
                                     icls_Parameters_Forms.Id_Pat_Det, 0, 0, "", icls_Parameters_Forms.Id_Saida_Almox, IIf(IsNothing(icls_Parameters_Forms.Ds_Saida_Almox), "", icls_Parameters_Forms.Ds_Saida_Almox), "", "")

                                    If lbln_result Then lbln_result = Upd_Un_Consumer_Call_Extension(CDbl(Txt_Id_Ramal_Ligacao.Text), CDbl(Txt_Id.Text))

                                End If

                                If CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0)) > 0 Then
                                    ' The meter follows the same pattern as the call extension:
                                    ' register the movement, then link the meter to the unit, both
                                    ' chained on lbln_result.
                                    If lbln_result Then lbln_result = Add_Eq_Meterage_Dmv(CDbl(Txt_Id_Eq_Medidor.Text), 0, CDbl(Txt_Id.Text), Dtp_Dt_Ligacao.Value, Nothing, CO_Rule_Mov_Eq_Install, 7, 0, False, CLng(Txt_Id_Regiao.Text), 0,
                                     "", icls_Parameters_Forms.Id_Sequencia_Os, icls_Parameters_Forms.Protocol, icls_Parameters_Forms.SubProtocol, icls_Parameters_Forms.Id_Pat,
                                     icls_Parameters_Forms.Id_Pat_Det, 0, 0, "", icls_Parameters_Forms.Id_Saida_Almox, IIf(IsNothing(icls_Parameters_Forms.Ds_Saida_Almox), "", icls_Parameters_Forms.Ds_Saida_Almox), "", "")

                                    If lbln_result Then lbln_result = Upd_Un_Consumer_Eq_Meterage(CDbl(Txt_Id_Eq_Medidor.Text), CDbl(Txt_Id.Text))
                                End If
                            End If
                        End If
                    End If

                Else
                    ' Outside the pending-client flow, the equipment situations are synchronised
                    ' instead of creating movements. Each situation is written only if it differs
                    ' from the target, which avoids updates that would change nothing.
                    frm_Wait.Upd_Message("Aguarde, atualizando eq.medidor e ramal de ligação...", True)

                    If CLng(IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0)) > 0 Then
                        'Atualiza o equipamento de medidor para Instalado
                        If Not Get_Eq_Meterage_Situation(CLng(Txt_Id_Eq_Medidor.Text)) = Id_Eq_Meterage_Situation_Installed Then
                            Upd_Eq_Meterage_Situation(CLng(Txt_Id_Eq_Medidor.Text), Id_Eq_Meterage_Situation_Installed, Dtp_Dt_Ligacao.Value, 0, False)
                        End If

                        'Atualiza o equipamento antigo de medidor para devolvido
                        If ilng_eq_medidor > 0 AndAlso ilng_eq_medidor <> CLng(Txt_Id_Eq_Medidor.Text) Then
                            Upd_Eq_Meterage_Situation(ilng_eq_medidor, Id_Eq_Meterage_Situation_In_Warehouse, Nothing, 0, False)
                        End If
                    End If

                    'Atualiza o ramal de ligação para instalado
                    If CLng(IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0)) > 0 Then
                        'Atualiza o equipamento de ramal ligação para instalado
                        If Not Get_Call_Extension_Situation(CLng(Txt_Id_Ramal_Ligacao.Text)) = Id_Call_Extension_Situation_Installed Then
                            Upd_Call_Extension_Situation(CLng(Txt_Id_Ramal_Ligacao.Text), Id_Call_Extension_Situation_Installed, Dtp_Dt_Ligacao.Value, 0, False)
                        End If

                        'Atualiza o equipamento antigo de ramal ligação para devolvido
                        If ilng_ramal_ligacao > 0 AndAlso ilng_ramal_ligacao <> CLng(Txt_Id_Ramal_Ligacao.Text) Then
                            ' A replaced call extension is retired only when
                            ' IsValid_Call_Extension_In_Use returns False for it.
                            If Not IsValid_Call_Extension_In_Use(ilng_ramal_ligacao) Then Upd_Call_Extension_Situation(ilng_ramal_ligacao, Id_Call_Extension_Situation_Retired, Nothing, 0, False)
                        End If
                    End If
                End If


                ' The wait form is closed before the toolbar is reset, so it does not stay open
                ' behind the next state.
                If Not frm_Wait Is Nothing AndAlso frm_Wait.Visible Then frm_Wait.Close()

                ' The toolbar is reset after any successful save, even when a movement step set
                ' lbln_result to False.
                Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                'Executa a rotina de acordo com a forma que ela foi chamada
                If ibln_Form_Clients_Pending AndAlso lbln_result Then
                    If icls_Parameters_Forms.Change_Eq_Meterage Then

                    ElseIf icls_Parameters_Forms.Change_Call_Extension Then
                        'Executa a rotina para atualizar as substituição (troca de ramal de ligacao) na tabela clientes_pendentes
                        Call Upd_Clients_Call_Extension_Pending(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), icls_Parameters_Forms.Id_Sequencia_Os)

                    Else
                        'Executa a rotina para finalizar a inserção / atualização das clientes na tabela clientes_pendentes
                        If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) > 0 Then
                            Call Upd_Clients_Pending(icls_Parameters_Forms.Id_Clients_Pending, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)))
                            If icls_Parameters_Forms.New_Connection Then
                                'Atualiza 'id_clientes_pendentes' na tabela 'unidades_consumidoras'
                                Upd_Clients_Pending_New_Connection(CDbl(IIf(IsNumeric(Txt_Id_Uc.Text), Txt_Id_Uc.Text, 0)), CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), icls_Parameters_Forms.Id_Sequencia_Os)
                            End If
                        End If
                    End If

                    ' The form closes through the Fechar button, so the closing handler reverts
                    ' state and notifies the owner form.
                    Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                End If

            ElseIf lint_result = 2 Then 'Quando o item já existi, mas está desativado
                ' The prompt defaults to the second button (No), so pressing Enter does not
                ' reactivate the record. The toolbar is reset only when Save_Reactivate succeeds.
                If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    If Save_Reactivate(New String() {istr_Table_Name}, ldbl_id_reject, "", "") Then Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

        ' Both objects are disposed on every path, whatever result the save produced.
        wdgv_data.Dispose()
        frm_Wait.Dispose()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The Id falls back to 0 when the text is not numeric. The toolbar changes only when
        ' Exclude returns True.
        If Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) = True Then
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

End Class
