' Saves an installation or removal movement for a consumer unit's connection branch and meter,
' building every record from the form's fields. The Save click checks its preconditions in order:
' a motive is chosen, the request analysis box is empty, and a patrimony is picked. It asks before
' going on when the movement date falls outside the patrimony period. It then gathers rule
' messages for the chosen rule: removal checks warehouse reports, installation checks warehouse
' outputs. Only when no message was gathered does it write the unit, branch and meter records
' between Mv_Begin and Mv_End, then updates the pending change and closes the form on success.
Imports Falcon_Dic.Clas_Dmv
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Hand

Partial Public Class Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

#Region "BARRA DE FERRAMENTAS SUPERIOR"

    ''' <summary>
    ''' Each check either lets control go deeper into the nested Ifs or shows its own message and
    ''' stops there. Any exception on the way, including a failed CDate, CLng or CInt conversion of
    ''' a field, lands in the single Catch at the end.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        ' Collects every rule failure found below, so the user sees them all at once instead of
        ' one per click. Each append adds vbCrLf only when text is already present. For example, a
        ' first failure "A" gives "A", and a second failure "B" then gives "A" & vbCrLf & "B".
        Dim Ocorrencia_Message_Box As String = String.Empty
        ' Despite its name, this flag holds True while everything is fine. Each write below runs
        ' only while it is True and stores its own Boolean result back into it, so the first False
        ' stops the chain.
        Dim Err_Ramal_Ligacao As Boolean
        ' Set only between Mv_Begin and the moment Mv_End is called. The Catch reads it to decide
        ' whether a transaction still has to be ended.
        Dim Transacao_Aberta As Boolean
        ' One parameter object for each record kind written below (branch, meter, unit). Each is
        ' filled only when its block runs.
        Dim Ap_Dmv_Ramal_Ligacao, Ap_Dmv_Eq_Medidor, Ap_Dmv_Un_Consumidor As New Dmv_Parameters

        ' Starts True so that a movement date inside the patrimony period goes straight on without
        ' asking the user.
        Err_Ramal_Ligacao = True

        Try

            ' IIf evaluates both of its arguments and turns non-numeric text into 0 before the
            ' comparison. An empty or non-numeric motive field is therefore treated the same as no
            ' motive and leads to the message at the end of this If.
            If IIf(IsNumeric(Txt_Id_Tipo_Motivo_Movimento.Text), Txt_Id_Tipo_Motivo_Movimento.Text, 0) > 0 Then

                ' Any text at all in the request analysis box, even a single character, blocks
                ' saving. The user is sent to the validation tab instead.
                If Txt_Analise_Requisicao.Text.Trim.Length = 0 Then

                    ' A patrimony id of 0, empty or non-numeric stops the save and sends focus
                    ' back to the patrimony field.
                    If IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0) > 0 Then

                        ' CDate raises an exception when either period text is not a date, and
                        ' that exception is reported by the Catch. The check compares only the
                        ' date part of the movement picker.
                        If Not IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Movimento.Value.Date, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text)) Then
                            ' The default button is No, so pressing Enter keeps the flag False. In
                            ' that case the method ends without any further message and without
                            ' writing anything.
                            Err_Ramal_Ligacao = MessageBox.Show(Message_Dmv_Period_Date_Patrimony & vbCrLf & vbCrLf & "Deseja continuar mesmo assim?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes
                        End If

                        ' The flag is False here only when the user declined the date warning
                        ' above.
                        If Err_Ramal_Ligacao Then

                            ' The rule comes from the form's parameters and decides which checks
                            ' run here. The same rule later decides which record fields and write
                            ' calls are used.
                            If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Remove Then

                                ' Validação da Situação da Unidade do Consumidor
                                If Not IIf(IsNumeric(Txt_Id_Situacao_Un_Consumidor.Text), Txt_Id_Situacao_Un_Consumidor.Text, 0) = Id_Un_Consumer_Situation_Turn_On Then Ocorrencia_Message_Box &= IIf(Ocorrencia_Message_Box.Trim.Length > 0, vbCrLf, "") & Message_Rule_Unity_Consumer_Situation(Id_Un_Consumer_Situation_Turn_On)

                                ' TRECHOS PARA RETIRADA!

                                If Chk_Ramal_Ligacao.Checked Then

                                    ' For a removal with the branch checked, a positive warehouse
                                    ' report id is required. Without one, a "report not informed"
                                    ' message is added for the branch.
                                    If IIf(IsNumeric(Txt_Ramal_Ligacao_Id_Laudo_Almox.Text), Txt_Ramal_Ligacao_Id_Laudo_Almox.Text, 0) > 0 Then

                                        ' Validação do Id do Material para o Laudo de retirada, Fase
                                        If IIf(IsNumeric(Txt_Id_Material_Almox_Fase.Text), Txt_Id_Material_Almox_Fase.Text, 0) > 0 Then

                                            ' The phase material takes precedence over the neutral
                                            ' one. When the phase id is positive, only the phase
                                            ' material is checked against the report, and the
                                            ' neutral branch below is not reached.
                                            If Not IsValid_Id_Material_Report(Txt_Ramal_Ligacao_Id_Laudo_Almox.Text, Txt_Id_Material_Almox_Fase.Text) Then Ocorrencia_Message_Box &= IIf(Ocorrencia_Message_Box.Trim.Length > 0, vbCrLf, "") & Message_IsValid_Id_Material_Report & " para o ramal de ligação"

                                            ' Validação do Id do Material para o Laudo de retirada, Neutro
                                        ElseIf IIf(IsNumeric(Txt_Id_Material_Almox_Neutro.Text), Txt_Id_Material_Almox_Neutro.Text, 0) > 0 Then

                                            ' Reached only when the phase id is missing. When both
                                            ' material ids are missing, no material check runs for
                                            ' the branch at all.
                                            If Not IsValid_Id_Material_Report(Txt_Ramal_Ligacao_Id_Laudo_Almox.Text, Txt_Id_Material_Almox_Neutro.Text) Then Ocorrencia_Message_Box &= IIf(Ocorrencia_Message_Box.Trim.Length > 0, vbCrLf, "") & Message_IsValid_Id_Material_Report & " para o ramal de ligação"

                                        End If

                                    Else
                                        Ocorrencia_Message_Box &= IIf(Ocorrencia_Message_Box.Trim.Length > 0, vbCrLf, "") & Message_Not_Informed_Report & " para o ramal de ligação"
                                    End If

                                End If ' chk_Ramal_Ligacao Checked

                                ' The meter checks run independently of the branch checks, so both
                                ' sets of messages can be gathered in the same pass.
                                If Chk_Eq_Medidor.Checked Then

                                    ' The meter-to-unit check runs only when a meter id is
                                    ' present. CLng on the unit id raises an exception, handled by
                                    ' the Catch, when that field is not numeric.
                                    If IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0) > 0 Then

                                        ' Adds a message when the given meter is not the one
                                        ' linked to this consumer unit, as decided by
                                        ' IsValid_Meterage_Unity_Consumer.
                                        If Not IsValid_Meterage_Unity_Consumer(CLng(Txt_Id_Eq_Medidor.Text), CLng(Txt_Id_Un_Consumidor.Text)) Then Ocorrencia_Message_Box &= IIf(Ocorrencia_Message_Box.Trim.Length > 0, vbCrLf, "") & Message_Not_Eq_Meterage_Unity_Consumer

                                    End If

                                    ' For a removal, the meter's report id must be positive. When
                                    ' it is, the meter material must belong to that report.
                                    If IIf(IsNumeric(Txt_Eq_Medidor_Id_Laudo_Almox.Text), Txt_Eq_Medidor_Id_Laudo_Almox.Text, 0) > 0 Then

                                        ' Validação do Id do Material para o Laudo de retirada do equipamento medidor
                                        If Not IsValid_Id_Material_Report(Txt_Eq_Medidor_Id_Laudo_Almox.Text, Txt_Id_Material_Almox.Text) Then Ocorrencia_Message_Box &= IIf(Ocorrencia_Message_Box.Trim.Length > 0, vbCrLf, "") & Message_IsValid_Id_Material_Report & " para o equipamento medidor"
                                    Else
                                        ' Reached when the meter report id is 0, empty or
                                        ' non-numeric.
                                        Ocorrencia_Message_Box &= IIf(Ocorrencia_Message_Box.Trim.Length > 0, vbCrLf, "") & Message_Not_Informed_Report & " para o equipamento medidor"
                                    End If

                                End If ' Chk_Eq_Medidor.Checked

                            ElseIf icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Install Then

                                ' INSTALAÇÃO!

                                ' Validação da Situação da Unidade do Consumidor
                                If Not IIf(IsNumeric(Txt_Id_Situacao_Un_Consumidor.Text), Txt_Id_Situacao_Un_Consumidor.Text, 0) = Id_Un_Consumer_Situation_Temporarily_Off Then Ocorrencia_Message_Box &= IIf(Ocorrencia_Message_Box.Trim.Length > 0, vbCrLf, "") & Message_Rule_Unity_Consumer_Situation(Id_Un_Consumer_Situation_Temporarily_Off)

                                ' Installation mirrors the removal checks but validates against
                                ' warehouse output documents (Saida) instead of reports (Laudo).
                                If Chk_Ramal_Ligacao.Checked Then

                                    ' A positive warehouse output id is required for the branch.
                                    ' Otherwise a "output not informed" message is added for the
                                    ' branch.
                                    If IIf(IsNumeric(Txt_Ramal_Ligacao_Id_Saida_Almox.Text), Txt_Ramal_Ligacao_Id_Saida_Almox.Text, 0) > 0 Then

                                        ' Validação do Id do Material para a Saída de Almoxarifado, Fase
                                        If IIf(IsNumeric(Txt_Id_Material_Almox_Fase.Text), Txt_Id_Material_Almox_Fase.Text, 0) > 0 Then

                                            ' The same phase-before-neutral precedence applies as
                                            ' in removal: the neutral material is checked only
                                            ' when the phase id is absent.
                                            If Not IsValid_Id_Material_Out(Txt_Ramal_Ligacao_Id_Saida_Almox.Text, Txt_Id_Material_Almox_Fase.Text) Then Ocorrencia_Message_Box &= IIf(Ocorrencia_Message_Box.Trim.Length > 0, vbCrLf, "") & Message_IsValid_Id_Material_Out & " para o ramal de ligação"

                                        ElseIf IIf(IsNumeric(Txt_Id_Material_Almox_Neutro.Text), Txt_Id_Material_Almox_Neutro.Text, 0) > 0 Then

                                            ' Validação do Id do Material para a Saída de Almoxarifado, Neutro
                                            If Not IsValid_Id_Material_Out(Txt_Ramal_Ligacao_Id_Saida_Almox.Text, Txt_Id_Material_Almox_Neutro.Text) Then Ocorrencia_Message_Box &= IIf(Ocorrencia_Message_Box.Trim.Length > 0, vbCrLf, "") & Message_IsValid_Id_Material_Out & " para o ramal de ligação"

                                        End If

                                    Else
                                        ' Names the branch in the message so it can be told apart
                                        ' from the meter's output message.
                                        Ocorrencia_Message_Box &= IIf(Ocorrencia_Message_Box.Trim.Length > 0, vbCrLf, "") & Message_Not_Informed_Out & " para o ramal de ligação"
                                    End If

                                End If ' chk_Ramal_Ligacao Checked

                                ' Output checks for the meter during installation. These run
                                ' whether or not the branch box is checked.
                                If Chk_Eq_Medidor.Checked Then

                                    ' Only the meter's output id is checked here. The
                                    ' meter-to-unit check done during removal does not run for
                                    ' installation.
                                    If IIf(IsNumeric(Txt_Eq_Medidor_Id_Saida_Almox.Text), Txt_Eq_Medidor_Id_Saida_Almox.Text, 0) > 0 Then

                                        ' Validação do Id do Material para a Saída de Almoxarifado de instalação do equipamento medidor
                                        If Not IsValid_Id_Material_Out(Txt_Eq_Medidor_Id_Saida_Almox.Text, Txt_Id_Material_Almox.Text) Then Ocorrencia_Message_Box &= IIf(Ocorrencia_Message_Box.Trim.Length > 0, vbCrLf, "") & Message_IsValid_Id_Material_Out & " para o equipamento medidor"

                                    Else
                                        ' Reached when the meter output id is 0, empty or
                                        ' non-numeric.
                                        Ocorrencia_Message_Box &= IIf(Ocorrencia_Message_Box.Trim.Length > 0, vbCrLf, "") & Message_Not_Informed_Out & " para o equipamento medidor"
                                    End If

                                End If

                            End If


                            ' Only an empty message list allows writing. Because this point sits
                            ' inside the If on the flag, the flag is True here, and the decision
                            ' rests on the gathered messages alone.
                            If Err_Ramal_Ligacao And Ocorrencia_Message_Box.Trim.Length = 0 Then

                                ' The unit, connection and meter writes form one transaction, so a
                                ' failed write also undoes the ones made before it.
                                Call Mv_Begin()
                                ' Set right after Mv_Begin, so that an exception from any write
                                ' below leads the Catch to end the transaction.
                                Transacao_Aberta = True

                                ''''''''''''''''''''''''''''''''''''
                                ' ADICIONANDO INFORMAÇÕES DA UNIDADE DO CONSUMIDOR

                                If IIf(IsNumeric(Txt_Id_Un_Consumidor.Text), Txt_Id_Un_Consumidor.Text, 0) > 0 Then

                                    ' The If above guarantees the unit id is numeric and positive,
                                    ' so CDbl cannot fail here.
                                    Ap_Dmv_Un_Consumidor.Id_Table = CDbl(Txt_Id_Un_Consumidor.Text)
                                    ' The unit record is written with an empty abbreviation.
                                    Ap_Dmv_Un_Consumidor.Sg_Table = ""
                                    Ap_Dmv_Un_Consumidor.Ds_Table = Txt_Ds_Un_Consumidor.Text
                                    Ap_Dmv_Un_Consumidor.Identifier_Zone = Txt_Zona.Text
                                    Ap_Dmv_Un_Consumidor.Identifier_Book = Txt_Livro.Text
                                    Ap_Dmv_Un_Consumidor.Identifier_Account = Txt_Conta.Text
                                    ' IIf returns either the text or 0. The property assignment
                                    ' then converts whichever value is returned, so a non-numeric
                                    ' region becomes 0.
                                    Ap_Dmv_Un_Consumidor.Id_Region = IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)
                                    Ap_Dmv_Un_Consumidor.Sg_Region = Txt_Sg_Regiao.Text
                                    Ap_Dmv_Un_Consumidor.Ds_Region = Txt_Ds_Regiao.Text
                                    Ap_Dmv_Un_Consumidor.Id_Situation_Table = IIf(IsNumeric(Txt_Id_Situacao_Un_Consumidor.Text), Txt_Id_Situacao_Un_Consumidor.Text, 0)
                                    Ap_Dmv_Un_Consumidor.Sg_Situation_Table = Txt_Sg_Situacao_Un_Consumidor.Text
                                    Ap_Dmv_Un_Consumidor.Ds_Situation_Table = Txt_Ds_Situacao_Un_Consumidor.Text
                                    Ap_Dmv_Un_Consumidor.Id_Position_Table = IIf(IsNumeric(Txt_Id_Posicao_Un_Consumidor.Text), Txt_Id_Posicao_Un_Consumidor.Text, 0)
                                    Ap_Dmv_Un_Consumidor.Sg_Position_Table = Txt_Sg_Posicao_Un_Consumidor.Text
                                    Ap_Dmv_Un_Consumidor.Ds_Position_Table = Txt_Ds_Posicao_Un_Consumidor.Text
                                    ' An empty or unparseable connection date is replaced by the
                                    ' fixed placeholder "01/01/1900" instead of being left empty.
                                    ' The next two dates follow the same rule.
                                    Ap_Dmv_Un_Consumidor.Dt_Conection = IIf(IsDate(Txt_Dt_Conexao.Text), Txt_Dt_Conexao.Text, "01/01/1900")
                                    Ap_Dmv_Un_Consumidor.Dt_Turn_Off = IIf(IsDate(Txt_Dt_Desligamento.Text), Txt_Dt_Desligamento.Text, "01/01/1900")
                                    Ap_Dmv_Un_Consumidor.Dt_Deactivates = IIf(IsDate(Txt_Dt_Desativacao.Text), Txt_Dt_Desativacao.Text, "01/01/1900")
                                    ' The full picker value, time included, is stored here. The
                                    ' period check above used only the date part.
                                    Ap_Dmv_Un_Consumidor.Dt_Moviment = Dtp_Dt_Movimento.Value
                                    ' The unit's movement type is the same fixed constant for both
                                    ' installation and removal.
                                    Ap_Dmv_Un_Consumidor.Id_Type_Unc_Movement = Id_Type_Unc_Moviment_Default_Measuring
                                    ' Abbreviation and description are read from the lookup table
                                    ' by id, and the id is joined into the condition text. The
                                    ' lookup runs before any write below.
                                    Ap_Dmv_Un_Consumidor.Sg_Type_Unc_Movement = Get_Value_Field_Table("`sigla`", CO_Table_Tipo_Unc_Movimento, "`id` = " & Ap_Dmv_Un_Consumidor.Id_Type_Unc_Movement, "", Integracao.BD_Falcon, False, True)
                                    Ap_Dmv_Un_Consumidor.Ds_Type_Unc_Movement = Get_Value_Field_Table("`descricao`", CO_Table_Tipo_Unc_Movimento, "`id` = " & Ap_Dmv_Un_Consumidor.Id_Type_Unc_Movement, "", Integracao.BD_Falcon, False, True)
                                    Ap_Dmv_Un_Consumidor.Rule_Mov = icls_Parameters_Forms.Rule_Mov
                                    Ap_Dmv_Un_Consumidor.Observation = Txt_Observacao.Text
                                    ' The record's validation text comes from the report analysis
                                    ' box, not from the request analysis box checked at the start.
                                    Ap_Dmv_Un_Consumidor.Validation = Txt_Analise_Laudo.Text
                                    Ap_Dmv_Un_Consumidor.Id_Type_Situation_Dmv = Id_Type_Movement_Situation_Include
                                    Ap_Dmv_Un_Consumidor.Sg_Type_Situation_Dmv = Get_Value_Field_Table("`sigla`", CO_Table_Tipo_Situacao_Dmv, "`id` = " & Ap_Dmv_Un_Consumidor.Id_Type_Situation_Dmv, "", Integracao.BD_Falcon, False, False)
                                    Ap_Dmv_Un_Consumidor.Ds_Type_Situation_Dmv = Get_Value_Field_Table("`descricao`", CO_Table_Tipo_Situacao_Dmv, "`id` = " & Ap_Dmv_Un_Consumidor.Id_Type_Situation_Dmv, "", Integracao.BD_Falcon, False, False)
                                    ' The unit record carries no report or output id. Those ids
                                    ' belong only to the branch and meter writes.
                                    Ap_Dmv_Un_Consumidor.Id_Report_Warehouse = 0
                                    Ap_Dmv_Un_Consumidor.Ds_Report_Warehouse = ""
                                    Ap_Dmv_Un_Consumidor.Id_Out_Warehouse = 0
                                    Ap_Dmv_Un_Consumidor.Ds_Out_Warehouse = ""
                                    Ap_Dmv_Un_Consumidor.Id_Prj = icls_Parameters_Forms.Id_Project
                                    ' A missing project abbreviation or description is stored as
                                    ' an empty string instead of Nothing.
                                    Ap_Dmv_Un_Consumidor.Sg_Prj = IIf(Not IsNothing(icls_Parameters_Forms.Sg_Project), icls_Parameters_Forms.Sg_Project, "")
                                    Ap_Dmv_Un_Consumidor.Ds_Prj = IIf(Not IsNothing(icls_Parameters_Forms.Ds_Project), icls_Parameters_Forms.Ds_Project, "")
                                    Ap_Dmv_Un_Consumidor.Id_Sequence_Os = IIf(IsNumeric(Txt_Sequencia_Sub_Os.Text), Txt_Sequencia_Sub_Os.Text, 0)
                                    ' The commercial order and sub-order numbers fall back to 0
                                    ' when not numeric. This is the same fallback used for the
                                    ' sequence above.
                                    Ap_Dmv_Un_Consumidor.Protocol = IIf(IsNumeric(Txt_Id_Os_Comercial.Text), Txt_Id_Os_Comercial.Text, 0)
                                    Ap_Dmv_Un_Consumidor.SubProtocol = IIf(IsNumeric(Txt_Id_Sub_Os_Comercial.Text), Txt_Id_Sub_Os_Comercial.Text, 0)
                                    Ap_Dmv_Un_Consumidor.Id_Pat = IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)
                                    Ap_Dmv_Un_Consumidor.Ds_Pat = Txt_Ds_Pat.Text

                                    ' Installation takes the "New" patrimony detail fields, while
                                    ' removal takes the "Old" ones. Deactivates stays False for
                                    ' the unit in both cases.
                                    If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Install Then
                                        ' CInt raises an overflow exception, handled by the Catch,
                                        ' when the numeric text exceeds the Integer range.
                                        Ap_Dmv_Un_Consumidor.Id_Pat_Det = CInt(IIf(IsNumeric(Txt_Id_Pat_Det_New.Text), Txt_Id_Pat_Det_New.Text, 0))
                                        Ap_Dmv_Un_Consumidor.Pat_Model = Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Text
                                        Ap_Dmv_Un_Consumidor.Pat_Orden = Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Text
                                        Ap_Dmv_Un_Consumidor.Pat_Sub_Orden = Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Text
                                        Ap_Dmv_Un_Consumidor.Deactivates = False
                                    ElseIf icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Remove Then
                                        Ap_Dmv_Un_Consumidor.Id_Pat_Det = CInt(IIf(IsNumeric(Txt_Id_Pat_Det_Old.Text), Txt_Id_Pat_Det_Old.Text, 0))
                                        Ap_Dmv_Un_Consumidor.Pat_Model = Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text
                                        Ap_Dmv_Un_Consumidor.Pat_Orden = Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text
                                        Ap_Dmv_Un_Consumidor.Pat_Sub_Orden = Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text
                                        Ap_Dmv_Un_Consumidor.Deactivates = False
                                    End If

                                    ' From here on, every write runs only while Err_Ramal_Ligacao
                                    ' is still True. The first call that returns False skips every
                                    ' later write, undoes the earlier ones and leads to the failure
                                    ' message.
                                    If Err_Ramal_Ligacao Then Err_Ramal_Ligacao = Add_Un_consumer_Dmv(Ap_Dmv_Un_Consumidor)

                                End If


                                ''''''''''''''''''''''''''''''''''''
                                ' ADICIONANDO INFORMAÇÕES DO RAMAL DE LIGAÇÃO

                                If IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0) > 0 AndAlso Chk_Ramal_Ligacao.Checked Then

                                    ' The branch block runs only when the branch id is positive
                                    ' and the branch box is checked. An unchecked box skips the
                                    ' branch write even when an id is shown.
                                    Ap_Dmv_Ramal_Ligacao.Id_Table = IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0)
                                    Ap_Dmv_Ramal_Ligacao.Sg_Table = Txt_Sg_Ramal_Ligacao.Text
                                    Ap_Dmv_Ramal_Ligacao.Ds_Table = Txt_Ds_Ramal_Ligacao.Text
                                    Ap_Dmv_Ramal_Ligacao.Id_Segment_Conductor = IIf(IsNumeric(Txt_Id_Segmento_Condutor.Text), Txt_Id_Segmento_Condutor.Text, 0)
                                    Ap_Dmv_Ramal_Ligacao.Sg_Segment_Conductor = Txt_Sg_Segmento_Condutor.Text
                                    Ap_Dmv_Ramal_Ligacao.Ds_Segment_Conductor = Txt_Ds_Segmento_Condutor.Text
                                    ' Both the phase and neutral material ids are stored, each
                                    ' falling back to 0, even though the checks above validated
                                    ' only one of them.
                                    Ap_Dmv_Ramal_Ligacao.Id_Material_Warehouse_Phase = IIf(IsNumeric(Txt_Id_Material_Almox_Fase.Text), Txt_Id_Material_Almox_Fase.Text, 0)
                                    Ap_Dmv_Ramal_Ligacao.Ds_Material_Warehouse_Phase = Txt_Ds_Material_Almox_Fase.Text
                                    Ap_Dmv_Ramal_Ligacao.Id_Material_Warehouse_Neutral = IIf(IsNumeric(Txt_Id_Material_Almox_Neutro.Text), Txt_Id_Material_Almox_Neutro.Text, 0)
                                    Ap_Dmv_Ramal_Ligacao.Ds_Material_Warehouse_Neutral = Txt_Ds_Material_Almox_Neutro.Text
                                    Ap_Dmv_Ramal_Ligacao.Id_Situation_Table = IIf(IsNumeric(Txt_Id_Situacao_Ramal_Ligacao.Text), Txt_Id_Situacao_Ramal_Ligacao.Text, 0)
                                    Ap_Dmv_Ramal_Ligacao.Sg_Situation_Table = Txt_Sg_Situacao_Ramal_Ligacao.Text
                                    Ap_Dmv_Ramal_Ligacao.Ds_Situation_Table = Txt_Ds_Situacao_Ramal_Ligacao.Text
                                    ' The installed and retired dates use the same placeholder
                                    ' date fallback as the unit dates.
                                    Ap_Dmv_Ramal_Ligacao.Dt_Install = IIf(IsDate(Txt_Ramal_Ligacao_Dt_Instalacao.Text), Txt_Ramal_Ligacao_Dt_Instalacao.Text, "01/01/1900")
                                    Ap_Dmv_Ramal_Ligacao.Dt_Retired = IIf(IsDate(Txt_Ramal_Ligacao_Dt_Retirado.Text), Txt_Ramal_Ligacao_Dt_Retirado.Text, "01/01/1900")
                                    Ap_Dmv_Ramal_Ligacao.Vl_Length = IIf(IsNumeric(Txt_Vl_Comprimento.Text), Txt_Vl_Comprimento.Text, 0)
                                    Ap_Dmv_Ramal_Ligacao.Vl_Total_Length = IIf(IsNumeric(Txt_Vl_Total_Comprimento.Text), Txt_Vl_Total_Comprimento.Text, 0)
                                    ' The extra length and grid length are always written as 0
                                    ' from this form.
                                    Ap_Dmv_Ramal_Ligacao.Vl_Length_Extra = 0
                                    Ap_Dmv_Ramal_Ligacao.Vl_Total_Kilo_Phase = IIf(IsNumeric(Txt_Vl_Total_Kg_Fase.Text), Txt_Vl_Total_Kg_Fase.Text, 0)
                                    Ap_Dmv_Ramal_Ligacao.Vl_Total_Kilo_Neutral = IIf(IsNumeric(Txt_Vl_Total_Kg_Neutro.Text), Txt_Vl_Total_Kg_Neutro.Text, 0)
                                    Ap_Dmv_Ramal_Ligacao.Vl_Kilometer_Grid = 0
                                    Ap_Dmv_Ramal_Ligacao.Amount_Yarn = IIf(IsNumeric(Txt_Qt_Fios.Text), Txt_Qt_Fios.Text, 0)
                                    Ap_Dmv_Ramal_Ligacao.Amount_Phases = IIf(IsNumeric(Txt_Qt_Fases.Text), Txt_Qt_Fases.Text, 0)
                                    ' The number of units, like the number of wires and phases, is
                                    ' copied from text and falls back to 0 when not numeric.
                                    Ap_Dmv_Ramal_Ligacao.Amount_Unity = IIf(IsNumeric(Txt_Qtd_Uc.Text), Txt_Qtd_Uc.Text, 0)
                                    Ap_Dmv_Ramal_Ligacao.Identifier_Zone = Txt_Zona.Text
                                    Ap_Dmv_Ramal_Ligacao.Identifier_Book = Txt_Livro.Text
                                    Ap_Dmv_Ramal_Ligacao.Identifier_Account = Txt_Conta.Text
                                    ' Links the branch record to the consumer unit by the same id
                                    ' used for the unit write above.
                                    Ap_Dmv_Ramal_Ligacao.Id_Unity = IIf(IsNumeric(Txt_Id_Un_Consumidor.Text), Txt_Id_Un_Consumidor.Text, 0)
                                    Ap_Dmv_Ramal_Ligacao.Ds_Unity = Txt_Ds_Un_Consumidor.Text
                                    Ap_Dmv_Ramal_Ligacao.Id_Region = IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)
                                    Ap_Dmv_Ramal_Ligacao.Sg_Region = Txt_Sg_Regiao.Text
                                    Ap_Dmv_Ramal_Ligacao.Ds_Region = Txt_Ds_Regiao.Text
                                    Ap_Dmv_Ramal_Ligacao.Dt_Moviment = Dtp_Dt_Movimento.Value
                                    ' Records the motive chosen on the form. The first check
                                    ' guarantees this id is positive here.
                                    Ap_Dmv_Ramal_Ligacao.Id_Type_Motive_Moviment = IIf(IsNumeric(Txt_Id_Tipo_Motivo_Movimento.Text), Txt_Id_Tipo_Motivo_Movimento.Text, 0)
                                    Ap_Dmv_Ramal_Ligacao.Sg_Type_Motive_Moviment = Txt_Sg_Tipo_Motivo_Movimento.Text
                                    Ap_Dmv_Ramal_Ligacao.Ds_Type_Motive_Moviment = Txt_Ds_Tipo_Motivo_Movimento.Text
                                    Ap_Dmv_Ramal_Ligacao.Id_Type_Situation_Dmv = Id_Type_Movement_Situation_Include
                                    Ap_Dmv_Ramal_Ligacao.Sg_Type_Situation_Dmv = Get_Value_Field_Table("`sigla`", CO_Table_Tipo_Situacao_Dmv, "`id` = " & Ap_Dmv_Ramal_Ligacao.Id_Type_Situation_Dmv, "", Integracao.BD_Falcon, False, False)
                                    Ap_Dmv_Ramal_Ligacao.Ds_Type_Situation_Dmv = Get_Value_Field_Table("`descricao`", CO_Table_Tipo_Situacao_Dmv, "`id` = " & Ap_Dmv_Ramal_Ligacao.Id_Type_Situation_Dmv, "", Integracao.BD_Falcon, False, False)
                                    ' The branch record's report and output ids stay 0. The report
                                    ' or output data reaches Add_Call_Extension_Dmv through the
                                    ' grid passed with the call below.
                                    Ap_Dmv_Ramal_Ligacao.Id_Report_Warehouse = 0
                                    Ap_Dmv_Ramal_Ligacao.Ds_Report_Warehouse = ""
                                    Ap_Dmv_Ramal_Ligacao.Id_Out_Warehouse = 0
                                    Ap_Dmv_Ramal_Ligacao.Ds_Out_Warehouse = ""
                                    Ap_Dmv_Ramal_Ligacao.Id_Prj = icls_Parameters_Forms.Id_Project
                                    Ap_Dmv_Ramal_Ligacao.Sg_Prj = IIf(Not IsNothing(icls_Parameters_Forms.Sg_Project), icls_Parameters_Forms.Sg_Project, "")
                                    Ap_Dmv_Ramal_Ligacao.Ds_Prj = IIf(Not IsNothing(icls_Parameters_Forms.Ds_Project), icls_Parameters_Forms.Ds_Project, "")
                                    Ap_Dmv_Ramal_Ligacao.Id_Sequence_Os = IIf(IsNumeric(Txt_Sequencia_Sub_Os.Text), Txt_Sequencia_Sub_Os.Text, 0)
                                    Ap_Dmv_Ramal_Ligacao.Protocol = IIf(IsNumeric(Txt_Id_Os_Comercial.Text), Txt_Id_Os_Comercial.Text, 0)
                                    Ap_Dmv_Ramal_Ligacao.SubProtocol = IIf(IsNumeric(Txt_Id_Sub_Os_Comercial.Text), Txt_Id_Sub_Os_Comercial.Text, 0)
                                    ' Stores the rule so the record shows whether it is an
                                    ' installation or a removal.
                                    Ap_Dmv_Ramal_Ligacao.Rule_Mov = icls_Parameters_Forms.Rule_Mov
                                    Ap_Dmv_Ramal_Ligacao.Validation = Txt_Analise_Laudo.Text
                                    Ap_Dmv_Ramal_Ligacao.Observation = Txt_Observacao.Text
                                    Ap_Dmv_Ramal_Ligacao.Id_Pat = IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)
                                    Ap_Dmv_Ramal_Ligacao.Ds_Pat = Txt_Ds_Pat.Text

                                    ''''''''''''''''''''''''''''''''''''
                                    ''' Tipo do movimento no equipamento

                                    If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Install Then

                                        ' Installation always uses equipment movement type 1, and
                                        ' its abbreviation and description are then read from the
                                        ' lookup table.
                                        Ap_Dmv_Ramal_Ligacao.Id_Type_Eq_Movement = 1
                                        Ap_Dmv_Ramal_Ligacao.Sg_Type_Eq_Movement = Get_Value_Field_Table("`sigla`", CO_Table_Tipo_Eq_Movimento, "`id` = " & Ap_Dmv_Ramal_Ligacao.Id_Type_Eq_Movement, "", Integracao.BD_Falcon, False, False)
                                        Ap_Dmv_Ramal_Ligacao.Ds_Type_Eq_Movement = Get_Value_Field_Table("`descricao`", CO_Table_Tipo_Eq_Movimento, "`id` = " & Ap_Dmv_Ramal_Ligacao.Id_Type_Eq_Movement, "", Integracao.BD_Falcon, False, False)
                                        Ap_Dmv_Ramal_Ligacao.Id_Pat_Det = CInt(IIf(IsNumeric(Txt_Id_Pat_Det_New.Text), Txt_Id_Pat_Det_New.Text, 0))
                                        Ap_Dmv_Ramal_Ligacao.Pat_Model = Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Text
                                        Ap_Dmv_Ramal_Ligacao.Pat_Orden = Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Text
                                        Ap_Dmv_Ramal_Ligacao.Pat_Sub_Orden = Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Text
                                        Ap_Dmv_Ramal_Ligacao.Deactivates = False

                                    ElseIf icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Remove Then

                                        ' For removal, type 3 is chosen when the motive id is 6 or
                                        ' the branch scrap box is checked; otherwise type 2. For
                                        ' example, motive 4 with scrap unchecked gives 2, and
                                        ' motive 6 gives 3 whatever the checkbox.
                                        If IIf(IsNumeric(Txt_Id_Tipo_Motivo_Movimento.Text), Txt_Id_Tipo_Motivo_Movimento.Text, 0) = 6 OrElse Chk_Sucata_Ramal_Ligacao.Checked Then
                                            Ap_Dmv_Ramal_Ligacao.Id_Type_Eq_Movement = 3
                                        Else
                                            Ap_Dmv_Ramal_Ligacao.Id_Type_Eq_Movement = 2
                                        End If

                                        ' The lookup runs after the id is chosen, so the
                                        ' abbreviation and description always match the selected
                                        ' type.
                                        Ap_Dmv_Ramal_Ligacao.Sg_Type_Eq_Movement = Get_Value_Field_Table("`sigla`", CO_Table_Tipo_Eq_Movimento, "`id` = " & Ap_Dmv_Ramal_Ligacao.Id_Type_Eq_Movement, "", Integracao.BD_Falcon, False, False)
                                        Ap_Dmv_Ramal_Ligacao.Ds_Type_Eq_Movement = Get_Value_Field_Table("`descricao`", CO_Table_Tipo_Eq_Movimento, "`id` = " & Ap_Dmv_Ramal_Ligacao.Id_Type_Eq_Movement, "", Integracao.BD_Falcon, False, False)
                                        Ap_Dmv_Ramal_Ligacao.Id_Pat_Det = CInt(IIf(IsNumeric(Txt_Id_Pat_Det_Old.Text), Txt_Id_Pat_Det_Old.Text, 0))
                                        Ap_Dmv_Ramal_Ligacao.Pat_Model = Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text
                                        Ap_Dmv_Ramal_Ligacao.Pat_Orden = Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text
                                        Ap_Dmv_Ramal_Ligacao.Pat_Sub_Orden = Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text
                                        ' Deactivates follows only the scrap checkbox. Motive 6
                                        ' with the box unchecked therefore gives type 3 but
                                        ' Deactivates False.
                                        Ap_Dmv_Ramal_Ligacao.Deactivates = Chk_Sucata_Ramal_Ligacao.Checked

                                    End If


                                    ''''''''''''''''''''''''
                                    ' Inicio da transação

                                    If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Install Then

                                        ' Installation passes the record in the second slot,
                                        ' together with the output grid. The first and third slots
                                        ' receive Nothing.
                                        If Err_Ramal_Ligacao Then Err_Ramal_Ligacao = Add_Call_Extension_Dmv(Nothing, Ap_Dmv_Ramal_Ligacao, Nothing, Dwg_Ramal_Ligacao_Saida_Dmv)

                                    ElseIf icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Remove Then

                                        ' Removal passes the record in the first slot, together
                                        ' with the report grid. The slots used by installation
                                        ' receive Nothing.
                                        If Err_Ramal_Ligacao Then Err_Ramal_Ligacao = Add_Call_Extension_Dmv(Ap_Dmv_Ramal_Ligacao, Nothing, Dwg_Ramal_Ligacao_Laudo_Dmv, Nothing)

                                    End If

                                End If


                                ''''''''''''''''''''''''''''''''''''
                                ' ADICIONANDO INFORMAÇÕES DO EQUIPAMENTO MEDIDOR

                                If IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0) > 0 AndAlso Chk_Eq_Medidor.Checked Then

                                    ' Like the branch, the meter block needs both a positive meter
                                    ' id and its checkbox checked.
                                    Ap_Dmv_Eq_Medidor.Id_Table = IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0)
                                    Ap_Dmv_Eq_Medidor.Sg_Table = Txt_Sg_Eq_Medidor.Text
                                    Ap_Dmv_Eq_Medidor.Ds_Table = Txt_Ds_Eq_Medidor.Text
                                    ' The meter has a single warehouse material. This is the same
                                    ' id checked against the report or output above.
                                    Ap_Dmv_Eq_Medidor.Id_Material_Warehouse = IIf(IsNumeric(Txt_Id_Material_Almox.Text), Txt_Id_Material_Almox.Text, 0)
                                    Ap_Dmv_Eq_Medidor.Ds_Material_Warehouse = Txt_Ds_Material_Almox.Text
                                    Ap_Dmv_Eq_Medidor.Id_Situation_Table = IIf(IsNumeric(Txt_Id_Situacao_Eq_Medidor.Text), Txt_Id_Situacao_Eq_Medidor.Text, 0)
                                    Ap_Dmv_Eq_Medidor.Sg_Situation_Table = Txt_Sg_Situacao_Eq_Medidor.Text
                                    Ap_Dmv_Eq_Medidor.Ds_Situation_Table = Txt_Ds_Situacao_Eq_Medidor.Text
                                    Ap_Dmv_Eq_Medidor.Dt_Install = IIf(IsDate(Txt_Eq_Medidor_Dt_Instalacao.Text), Txt_Eq_Medidor_Dt_Instalacao.Text, "01/01/1900")
                                    Ap_Dmv_Eq_Medidor.Dt_Retired = IIf(IsDate(Txt_Eq_Medidor_Dt_Retirado.Text), Txt_Eq_Medidor_Dt_Retirado.Text, "01/01/1900")
                                    Ap_Dmv_Eq_Medidor.Identifier_Zone = Txt_Zona.Text
                                    Ap_Dmv_Eq_Medidor.Identifier_Book = Txt_Livro.Text
                                    Ap_Dmv_Eq_Medidor.Identifier_Account = Txt_Conta.Text
                                    ' Links the meter record to the consumer unit by the same unit
                                    ' id used for the unit write.
                                    Ap_Dmv_Eq_Medidor.Id_Unity = IIf(IsNumeric(Txt_Id_Un_Consumidor.Text), Txt_Id_Un_Consumidor.Text, 0)
                                    Ap_Dmv_Eq_Medidor.Ds_Unity = Txt_Ds_Un_Consumidor.Text
                                    Ap_Dmv_Eq_Medidor.Id_Region = IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)
                                    Ap_Dmv_Eq_Medidor.Sg_Region = Txt_Sg_Regiao.Text
                                    Ap_Dmv_Eq_Medidor.Ds_Region = Txt_Ds_Regiao.Text
                                    Ap_Dmv_Eq_Medidor.Dt_Moviment = Dtp_Dt_Movimento.Value
                                    Ap_Dmv_Eq_Medidor.Id_Type_Motive_Moviment = IIf(IsNumeric(Txt_Id_Tipo_Motivo_Movimento.Text), Txt_Id_Tipo_Motivo_Movimento.Text, 0)
                                    Ap_Dmv_Eq_Medidor.Sg_Type_Motive_Moviment = Txt_Sg_Tipo_Motivo_Movimento.Text
                                    Ap_Dmv_Eq_Medidor.Ds_Type_Motive_Moviment = Txt_Ds_Tipo_Motivo_Movimento.Text
                                    Ap_Dmv_Eq_Medidor.Id_Type_Situation_Dmv = Id_Type_Movement_Situation_Include
                                    Ap_Dmv_Eq_Medidor.Sg_Type_Situation_Dmv = Get_Value_Field_Table("`sigla`", CO_Table_Tipo_Situacao_Dmv, "`id` = " & Ap_Dmv_Eq_Medidor.Id_Type_Situation_Dmv, "", Integracao.BD_Falcon, False, False)
                                    Ap_Dmv_Eq_Medidor.Ds_Type_Situation_Dmv = Get_Value_Field_Table("`descricao`", CO_Table_Tipo_Situacao_Dmv, "`id` = " & Ap_Dmv_Eq_Medidor.Id_Type_Situation_Dmv, "", Integracao.BD_Falcon, False, False)
                                    ' Unlike the branch record, the meter record carries both the
                                    ' report and the output ids and descriptions, each falling
                                    ' back to 0 or the text shown.
                                    Ap_Dmv_Eq_Medidor.Id_Report_Warehouse = IIf(IsNumeric(Txt_Eq_Medidor_Id_Laudo_Almox.Text), Txt_Eq_Medidor_Id_Laudo_Almox.Text, 0)
                                    Ap_Dmv_Eq_Medidor.Ds_Report_Warehouse = Txt_Eq_Medidor_Ds_Laudo_Almox.Text
                                    Ap_Dmv_Eq_Medidor.Id_Out_Warehouse = IIf(IsNumeric(Txt_Eq_Medidor_Id_Saida_Almox.Text), Txt_Eq_Medidor_Id_Saida_Almox.Text, 0)
                                    Ap_Dmv_Eq_Medidor.Ds_Out_Warehouse = Txt_Eq_Medidor_Ds_Saida_Almox.Text
                                    Ap_Dmv_Eq_Medidor.Id_Prj = icls_Parameters_Forms.Id_Project
                                    Ap_Dmv_Eq_Medidor.Sg_Prj = IIf(Not IsNothing(icls_Parameters_Forms.Sg_Project), icls_Parameters_Forms.Sg_Project, "")
                                    Ap_Dmv_Eq_Medidor.Ds_Prj = IIf(Not IsNothing(icls_Parameters_Forms.Ds_Project), icls_Parameters_Forms.Ds_Project, "")
                                    Ap_Dmv_Eq_Medidor.Id_Sequence_Os = IIf(IsNumeric(Txt_Sequencia_Sub_Os.Text), Txt_Sequencia_Sub_Os.Text, 0)
                                    Ap_Dmv_Eq_Medidor.Protocol = IIf(IsNumeric(Txt_Id_Os_Comercial.Text), Txt_Id_Os_Comercial.Text, 0)
                                    Ap_Dmv_Eq_Medidor.SubProtocol = IIf(IsNumeric(Txt_Id_Sub_Os_Comercial.Text), Txt_Id_Sub_Os_Comercial.Text, 0)
                                    Ap_Dmv_Eq_Medidor.Rule_Mov = icls_Parameters_Forms.Rule_Mov
                                    Ap_Dmv_Eq_Medidor.Validation = Txt_Analise_Laudo.Text
                                    Ap_Dmv_Eq_Medidor.Observation = Txt_Observacao.Text
                                    Ap_Dmv_Eq_Medidor.Id_Pat = IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)
                                    Ap_Dmv_Eq_Medidor.Ds_Pat = Txt_Ds_Pat.Text

                                    ''''''''''''''''''''''''''''''''''''
                                    ''' Tipo do movimento no equipamento

                                    If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Install Then

                                        ' Installation always uses equipment movement type 1 for
                                        ' the meter as well, followed by the same lookup of
                                        ' abbreviation and description.
                                        Ap_Dmv_Eq_Medidor.Id_Type_Eq_Movement = 1
                                        Ap_Dmv_Eq_Medidor.Sg_Type_Eq_Movement = Get_Value_Field_Table("`sigla`", CO_Table_Tipo_Eq_Movimento, "`id` = " & Ap_Dmv_Eq_Medidor.Id_Type_Eq_Movement, "", Integracao.BD_Falcon, False, False)
                                        Ap_Dmv_Eq_Medidor.Ds_Type_Eq_Movement = Get_Value_Field_Table("`descricao`", CO_Table_Tipo_Eq_Movimento, "`id` = " & Ap_Dmv_Eq_Medidor.Id_Type_Eq_Movement, "", Integracao.BD_Falcon, False, False)
                                        Ap_Dmv_Eq_Medidor.Id_Pat_Det = CInt(IIf(IsNumeric(Txt_Id_Pat_Det_New.Text), Txt_Id_Pat_Det_New.Text, 0))
                                        Ap_Dmv_Eq_Medidor.Pat_Model = Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New.Text
                                        Ap_Dmv_Eq_Medidor.Pat_Orden = Txt_Pat_Det_Cod_Ordem_Bd_Vida_New.Text
                                        Ap_Dmv_Eq_Medidor.Pat_Sub_Orden = Txt_Pat_Det_Sub_Ordem_Bd_Vida_New.Text
                                        Ap_Dmv_Eq_Medidor.Deactivates = False

                                    ElseIf icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Remove Then

                                        ' Uses the same type 3 or type 2 choice as the branch, but
                                        ' reads the meter's own scrap checkbox. Branch and meter
                                        ' can therefore end up with different types in one
                                        ' removal.
                                        If IIf(IsNumeric(Txt_Id_Tipo_Motivo_Movimento.Text), Txt_Id_Tipo_Motivo_Movimento.Text, 0) = 6 OrElse Chk_Sucata_Eq_Medidor.Checked Then
                                            Ap_Dmv_Eq_Medidor.Id_Type_Eq_Movement = 3
                                        Else
                                            Ap_Dmv_Eq_Medidor.Id_Type_Eq_Movement = 2
                                        End If

                                        Ap_Dmv_Eq_Medidor.Sg_Type_Eq_Movement = Get_Value_Field_Table("`sigla`", CO_Table_Tipo_Eq_Movimento, "`id` = " & Ap_Dmv_Eq_Medidor.Id_Type_Eq_Movement, "", Integracao.BD_Falcon, False, False)
                                        Ap_Dmv_Eq_Medidor.Ds_Type_Eq_Movement = Get_Value_Field_Table("`descricao`", CO_Table_Tipo_Eq_Movimento, "`id` = " & Ap_Dmv_Eq_Medidor.Id_Type_Eq_Movement, "", Integracao.BD_Falcon, False, False)
                                        Ap_Dmv_Eq_Medidor.Id_Pat_Det = CInt(IIf(IsNumeric(Txt_Id_Pat_Det_Old.Text), Txt_Id_Pat_Det_Old.Text, 0))
                                        Ap_Dmv_Eq_Medidor.Pat_Model = Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text
                                        Ap_Dmv_Eq_Medidor.Pat_Orden = Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text
                                        Ap_Dmv_Eq_Medidor.Pat_Sub_Orden = Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text
                                        ' Deactivates follows only the meter scrap checkbox,
                                        ' independent of the motive id.
                                        Ap_Dmv_Eq_Medidor.Deactivates = Chk_Sucata_Eq_Medidor.Checked

                                    End If

                                    ''''''''''''''''''''''''
                                    ' Inicio da transação

                                    If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Install Then

                                        ' Adicionar Registro de Movimento
                                        If Err_Ramal_Ligacao Then Err_Ramal_Ligacao = Add_Eq_Meterage_Dmv(Nothing, Ap_Dmv_Eq_Medidor)

                                        ' Atualizar o equipamento medidor na unidade do consumidor
                                        If Err_Ramal_Ligacao Then Err_Ramal_Ligacao = Upd_Un_Consumer_Eq_Meterage(Txt_Id_Eq_Medidor.Text, Txt_Id_Un_Consumidor.Text)

                                    ElseIf icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Remove Then

                                        ' Adicionar Registro de Movimento
                                        If Err_Ramal_Ligacao Then Err_Ramal_Ligacao = Add_Eq_Meterage_Dmv(Ap_Dmv_Eq_Medidor, Nothing)

                                        ' Atualizar o equipamento medidor na unidade do consumidor
                                        If Err_Ramal_Ligacao Then Err_Ramal_Ligacao = Upd_Un_Consumer_Eq_Meterage(0, Txt_Id_Un_Consumidor.Text)

                                    End If

                                End If

                                ' Cleared before Mv_End, so an exception raised inside Mv_End does
                                ' not make the Catch call Mv_End a second time.
                                Transacao_Aberta = False
                                ' Mv_End receives the chain's success flag. Its return value
                                ' replaces the flag and becomes the final outcome shown to the
                                ' user.
                                Err_Ramal_Ligacao = Mv_End(Err_Ramal_Ligacao)

                                ' When no block above ran its write call, the flag is still True
                                ' here, and the process is reported as successful.
                                If Err_Ramal_Ligacao Then

                                    ' Runs after Mv_End, outside the transaction. An exception
                                    ' here reaches the Catch with Transacao_Aberta already False,
                                    ' so Mv_End is not called again.
                                    Upd_Clients_Pending_Change(icls_Parameters_Forms.Id, IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0), IIf(IsNumeric(Txt_Sequencia_Sub_Os.Text), Txt_Sequencia_Sub_Os.Text, 0))

                                    ' Any rule other than installation is named "retirada" in this
                                    ' message.
                                    MessageBox.Show("Processo de " & IIf(icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Install, "instalação", "retirada") & ", realizada com sucesso!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)

                                    ' Closes the form through the toolbar's close button, so
                                    ' whatever that button's handler does also runs after a
                                    ' successful save.
                                    Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                                Else
                                    ' On failure the form stays open with every field as entered,
                                    ' so the user can correct the fields and click Save again.
                                    MessageBox.Show("Processo de " & IIf(icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Install, "instalação", "retirada") & ", não foi bem sucedido!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                                End If


                            Else
                                ' Lists every gathered rule failure, one per line, and writes
                                ' nothing.
                                MessageBox.Show(Ocorrencia_Message_Box, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If

                        End If

                    Else
                        ' Reached when the patrimony id is 0, empty or non-numeric.
                        MessageBox.Show("Não foi selecionado o período do patrimônio!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        ' Switches to the main tab before selecting the patrimony field, so the
                        ' focused field is visible.
                        Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Principal
                        Txt_Id_Pat.Select()

                    End If

                Else
                    ' Reached whenever the request analysis box holds any text.
                    MessageBox.Show("Existe inconsistências a serem resolvidas!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Opens the validation tab so the user can see the open inconsistencies.
                    Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Validacao
                End If

            Else
                ' Reached when the motive id is 0, empty or non-numeric.
                MessageBox.Show("É necessário escolher o motivo!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Principal
                ' Puts focus on the motive field after switching to the main tab.
                Txt_Id_Tipo_Motivo_Movimento.Select()
            End If

        Catch ex As Exception

            ' An error between the writes undoes the ones already made.
            If Transacao_Aberta Then Call Mv_End(False)

            ' Errors from the shared ADO connection take precedence over the .NET exception
            ' message.
            With Adodb_Connection

                ' With an empty Errors collection, the exception's own message is shown instead.
                If .Errors.Count > 0 Then

                    ' Shows the last entry of the connection's Errors collection (index Count -
                    ' 1), not the first.
                    MessageBox.Show("Erro: " & .Errors.Item(.Errors.Count - 1).Description, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    ' Covers failures outside the database, such as a date or number conversion on
                    ' a form field.
                    MessageBox.Show("Erro: " & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End With

        End Try

    End Sub

#End Region


End Class
