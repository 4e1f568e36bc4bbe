' Partial form code for a consumer unit record that handles two removal buttons and the LostFocus
' events of its lookup and identifier text boxes. The removal handlers check, in order,
' permission, a linked id and the unit's situation, then ask for confirmation before running two
' dependent updates. The LostFocus handlers run only while the form-level flag ibln_control_search
' is True. They turn a typed id or code into a lookup that fills related fields or loads a record,
' and they treat blank or non-numeric text as 0.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Query

Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Hand

Partial Public Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

#Region "DECLARAÇÕES GLOBAIS"
#End Region

    ''' <summary>
    ''' Unlinks the connection branch from the unit in four gates: remove permission, a positive
    ''' branch id, a unit situation different from Id_Un_Consumer_Situation_Turn_On, and a Yes
    ''' answer. The branch situation update runs first. Clearing the unit's link only follows when
    ''' it returns True, and the refresh only follows when both return True, so a failed first
    ''' update leaves the link in place.
    ''' </summary>
    Private Sub Btn_Remove_Ramal_Ligacao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Remove_Ramal_Ligacao.Click
        Dim lstr_Mensagem As String = "Este procedimento irá desvincular o ramal de ligação desta un.consumidora." & vbCrLf & _
                                      "O ramal de ligação será inutilizado, sem gerar movimentação (ODD)." & vbCrLf & _
                                      "** O PROCESSO É IRREVERSÍVEL!!! **" & vbCrLf & _
                                      "Deseja continuar?"

        If Not IsValid_Acess_Profile_Mov(CStr(Usuario.Rule_Remove)) Then
            MessageBox.Show(Message_Mov_Acess_Profile_Denied, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Else
            ' IIf with IsNumeric maps blank or text such as "abc" to 0, so those values land in
            ' the "not linked" message. "12" passes this gate.
            If CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0)) > 0 Then
                If CLng(IIf(IsNumeric(Txt_Id_Situacao_Un_Consumidor.Text), Txt_Id_Situacao_Un_Consumidor.Text, 0)) <> Id_Un_Consumer_Situation_Turn_On Then
                    ' MessageBoxDefaultButton.Button2 makes No the default, so pressing Enter does
                    ' not start the irreversible change.
                    If MessageBox.Show("Atenção!!!" & vbCrLf & lstr_Mensagem, Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                        ' Sets the branch to the Inexistent situation, passing a fixed 1900-01-01
                        ' date, a zero and False along with the id.
                        If Upd_Call_Extension_Situation(CLng(CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0))), Id_Call_Extension_Situation_Inexistent, CDate("1900-01-01 00:00:00"), 0, False) Then
                            ' Writes 0 as the unit's branch link. Txt_Id must hold a number here,
                            ' because CDbl is applied without the IsNumeric fallback.
                            If Upd_Un_Consumer_Call_Extension(0, CDbl(Txt_Id.Text)) Then
                                MessageBox.Show("Ramal de ligação desvinculado da un.consumidora e inutilizado.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                                ' Simulates a click on the toolbar update button so its handler
                                ' runs after both updates have succeeded.
                                Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()
                            End If
                        End If
                    End If
                Else
                    MessageBox.Show("Para desvincular o ramal de ligação, a unidade consumidora não pode estar ligada!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Hand)
                End If
            Else
                MessageBox.Show("Não existe o ramal de ligação vinculado!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Hand)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same gates as the branch removal, then asks a second question to choose the
    ''' meter's destination. Yes sets the Deactive situation and No sets In_Warehouse. Either way
    ''' the unit's meter link is then written as 0, but only if the situation update returned True.
    ''' </summary>
    Private Sub Btn_Remove_Eq_Medidor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Remove_Eq_Medidor.Click
        Dim lstr_Mensagem As String = "Este procedimento irá desvincular o eq.medidor desta un.consumidora." & vbCrLf & _
                                      "O eq.medidor será enviado para desativado/almoxarifado, sem gerar movimentação (ODD)." & vbCrLf & _
                                      "** O PROCESSO É IRREVERSÍVEL!!! **" & vbCrLf & _
                                      "Deseja continuar?"

        If Not IsValid_Acess_Profile_Mov(CStr(Usuario.Rule_Remove)) Then
            MessageBox.Show(Message_Mov_Acess_Profile_Denied, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Else
            If CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0)) > 0 Then
                If CLng(IIf(IsNumeric(Txt_Id_Situacao_Un_Consumidor.Text), Txt_Id_Situacao_Un_Consumidor.Text, 0)) <> Id_Un_Consumer_Situation_Turn_On Then
                    If MessageBox.Show("Atenção!!!" & vbCrLf & lstr_Mensagem, Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                        ' Button3 (Cancel) is the default, so pressing Enter, Escape or closing
                        ' the dialog all return Cancel and end in the Case Else branch without any
                        ' update.
                        Select Case MessageBox.Show("Para desativar clique em [Sim]." & vbCrLf & "Para enviar para almoxarifado clique em [Não]." & vbCrLf & "Ou clique em cancelar", Default_MessageBox_System, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                            Case System.Windows.Forms.DialogResult.Yes
                                ' Deactivation path; its arguments match the In_Warehouse path
                                ' apart from the situation id.
                                If Upd_Eq_Meterage_Situation(CLng(CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0))), Id_Eq_Meterage_Situation_Deactive, CDate("1900-01-01 00:00:00"), 0, False) Then
                                    If Upd_Un_Consumer_Eq_Meterage(0, CDbl(Txt_Id.Text)) Then
                                        MessageBox.Show("Eq.medidor desvinculado da un.consumidora e enviado para desativação/sucata.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                                        Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()
                                    End If
                                End If
                            Case System.Windows.Forms.DialogResult.No
                                If Upd_Eq_Meterage_Situation(CLng(CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0))), Id_Eq_Meterage_Situation_In_Warehouse, CDate("1900-01-01 00:00:00"), 0, False) Then
                                    If Upd_Un_Consumer_Eq_Meterage(0, CDbl(Txt_Id.Text)) Then
                                        MessageBox.Show("Eq.medidor desvinculado da un.consumidora e enviado para almoxarifado.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                                        Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()
                                    End If
                                End If
                            ' Any result other than Yes or No, normally Cancel, only shows the
                            ' cancelled message.
                            Case Else
                                MessageBox.Show("O processo foi cancelado.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                        End Select
                    End If
                Else
                    MessageBox.Show("Para desvincular o equipamento medidor a unidade consumidora não pode estar ligada!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Hand)
                End If
            Else
                MessageBox.Show("Não existe o equipamento medidor vinculado!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Hand)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared LostFocus handler for many lookup id boxes. sender is used late-bound, so each wired
    ''' control must expose Text and Name. A positive id that differs from idbl_Ctrl_Ids is routed
    ''' by the control's name. Address boxes go to the address lookup, the branch and meter boxes go
    ''' to their own loaders, and all others go to the generic sub-table search. An id of zero or
    ''' non-numeric text clears the related fields instead.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Grupo_Tensao.LostFocus, Txt_Id_Tipo_Unidade_Consumidor.LostFocus, Txt_Id_Tipo_Classe.LostFocus, Txt_Id_Tipo_Classe_Sub.LostFocus, Txt_Id_Tipo_Grupo_Tarifario.LostFocus, Txt_Id_Situacao_Un_Consumidor.LostFocus, Txt_Id_Posicao_Un_Consumidor.LostFocus, Txt_Id_Alimentador.LostFocus, Txt_Id_Conjunto_Eletrico.LostFocus, Txt_Id_Subestacao.LostFocus, Txt_Id_Distribuidora.LostFocus, Txt_Id_Un_Transformador.LostFocus, Txt_Id_Tipo_Fase_Conexao.LostFocus, Txt_Id_Tipo_Tensao.LostFocus, Txt_Id_Regiao.LostFocus, Txt_Id_Cep_Uf.LostFocus, Txt_Id_Cep_Cidade.LostFocus, Txt_Id_Cep_Distrito.LostFocus, Txt_Id_Cep_Bairro.LostFocus, Txt_Id_Cep_Logradouro.LostFocus, Txt_Id_Tipo_Posto_Horario.LostFocus, Txt_Id_Tipo_Vip.LostFocus, Txt_Id_Ramal_Ligacao.LostFocus, Txt_Id_Proprietario.LostFocus, Txt_Id_Un_Seccionador.LostFocus, Txt_Id_Tipo_Sistema_Atendimento.LostFocus, Txt_Id_Tipo_Padrao_Medicao.LostFocus, Txt_Id_Eq_Medidor.LostFocus, Txt_Id_Conjunto_Medicao.LostFocus
        If ibln_control_search Then
            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                ' When the typed id equals idbl_Ctrl_Ids, nothing runs, which avoids repeating a
                ' lookup for an unchanged value.
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.Text) Then
                    ' Address path: the lookup uses the address-specific criterion. The
                    ' lower-level address fields are then cleared and their enabled state is
                    ' reset.
                    If Valid_Table_Cep(Normalize_Table_Name(sender.Name.ToString())) Then
                        Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, False, False, ""), Get_Criterion_Query_Address(Me, sender.Name), "")
                        Set_Clear_Fields_Address(Me, sender.Name)
                        Set_Enable_Clear_Address(Me)

                        ' A city change also reloads the district fields and clears the
                        ' district-level address fields, so no district from the previous city
                        ' remains.
                        If sender.Name.ToString().ToLower().Contains("cep_cidade") Then
                            Set_Fields_Distrito(Me, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Cep_Distrito.Name, True, "", True, True, False, False, ""))
                            Set_Clear_Fields_Address(Me, "cep_distrito")
                            Set_Enable_Clear_Address(Me)
                        End If
                    ElseIf Normalize_Table_Name_Special(sender.Name.ToString()) = CO_Table_Ramal_Ligacao Then
                        Localizar_Dados_Ramal_Ligacao()
                    ElseIf Normalize_Table_Name_Special(sender.Name.ToString()) = CO_Table_Eq_Medidor Then
                        Localizar_Dados_Medidor()
                    Else
                        Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, False, False, ""), Get_Criterion_Un_Consumidor_Search_Sub_Tables(Me, sender), "")

                        ' After the generic lookup, a measurement standard type also fills
                        ' Txt_Arquivo_Simbologia from that type's id, with non-numeric text giving
                        ' 0.
                        If Normalize_Table_Name(sender.name.ToString()).ToLower() = CO_Table_Tipo_Padrao_Medicao Then
                            Txt_Arquivo_Simbologia.Text = Get_Simbology_File_Consumer_Unit(CLng(IIf(IsNumeric(Txt_Id_Tipo_Padrao_Medicao.Text), Txt_Id_Tipo_Padrao_Medicao.Text, 0)))
                        End If
                    End If
                End If
            Else
                Fields_Clear(Me, sender)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills Txt_Posicao from the notable point id. It tries the low voltage segment first, then
    ''' the medium voltage segment if the result is 0, then the transformer unit. When a position is
    ''' found and the id box is editable, it clicks Btn_No_Fonte. It then recomputes the distance if
    ''' all four coordinates are positive.
    ''' </summary>
    Private Sub Txt_Id_Ponto_Notavel_LostFoscus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Ponto_Notavel.LostFocus
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0)) > 0 Then
                Txt_Posicao.Text = CStr(Get_Position_Low_Voltage_Segment(CDbl(Txt_Id_Ponto_Notavel.Text)))

                ' The medium voltage result is assigned without CStr, relying on implicit
                ' conversion to String.
                If CInt(IIf(IsNumeric(Txt_Posicao.Text), Txt_Posicao.Text, 0)) = 0 Then Txt_Posicao.Text = Get_Position_Medium_Voltage_Segment(CDbl(Txt_Id_Ponto_Notavel.Text))

                If CInt(IIf(IsNumeric(Txt_Posicao.Text), Txt_Posicao.Text, 0)) = 0 Then Txt_Posicao.Text = CStr(Get_Position_Transformer_Unit(CDbl(Txt_Id_Ponto_Notavel.Text)))

                ' The ReadOnly test keeps a read-only form from triggering Btn_No_Fonte.
                If CInt(IIf(IsNumeric(Txt_Posicao.Text), Txt_Posicao.Text, 0)) > 0 AndAlso Not Txt_Id_Ponto_Notavel.ReadOnly Then Btn_No_Fonte.PerformClick()

                ' Each of F_Nox, F_Noy, D_Nox and D_Noy must be greater than 0. A blank, zero or
                ' non-numeric coordinate leaves Txt_Distancia unchanged.
                If CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_D_Nox.Text), Txt_D_Nox.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_D_Noy.Text), Txt_D_Noy.Text, 0)) > 0 Then
                    Txt_Distancia.Text = Calc_Meters_XY(CDbl(Txt_F_Nox.Text), CDbl(Txt_F_Noy.Text), CDbl(Txt_D_Nox.Text), CDbl(Txt_D_Noy.Text))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes Txt_Posicao from the notable point id, so a value typed into Txt_Posicao is
    ''' replaced. The fallback order here is low voltage, then transformer unit, then medium
    ''' voltage, and unlike the notable point handler it never clicks Btn_No_Fonte.
    ''' </summary>
    Private Sub Txt_Posicao_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Posicao.LostFocus
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0)) > 0 Then
                Txt_Posicao.Text = CStr(Get_Position_Low_Voltage_Segment(CDbl(Txt_Id_Ponto_Notavel.Text)))

                If CInt(IIf(IsNumeric(Txt_Posicao.Text), Txt_Posicao.Text, 0)) = 0 Then Txt_Posicao.Text = CStr(Get_Position_Transformer_Unit(CDbl(Txt_Id_Ponto_Notavel.Text)))

                If CInt(IIf(IsNumeric(Txt_Posicao.Text), Txt_Posicao.Text, 0)) = 0 Then Txt_Posicao.Text = Get_Position_Medium_Voltage_Segment(CDbl(Txt_Id_Ponto_Notavel.Text))

                If CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_D_Nox.Text), Txt_D_Nox.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_D_Noy.Text), Txt_D_Noy.Text, 0)) > 0 Then
                    Txt_Distancia.Text = Calc_Meters_XY(CDbl(Txt_F_Nox.Text), CDbl(Txt_F_Noy.Text), CDbl(Txt_D_Nox.Text), CDbl(Txt_D_Noy.Text))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared handler for the zone, book, account and combined code boxes. It zero-pads the left
    ''' box to its MaxLength, so "7" with MaxLength 4 becomes "0007". It then loads the unit whose
    ''' `zlc` matches either the three parts joined together or the combined box alone.
    ''' </summary>
    Private Sub Txt_Indetificador_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Conta.LostFocus, Txt_Livro.LostFocus, Txt_Zona.LostFocus, Txt_Zlc.LostFocus
        If ibln_control_search Then
            ' Padding also turns a blank box into all zeros, such as "000". That value later fails
            ' the > 0 test, so it causes no lookup.
            sender.Text = sender.Text.PadLeft(sender.MaxLength, "0")

            If Not sender.ReadOnly Then
                ' Once all three parts hold text, the combined box is not consulted, even when a
                ' part such as "000" fails the positive check below.
                If Txt_Zona.Text.Trim().Length > 0 AndAlso Txt_Livro.Text.Trim().Length > 0 AndAlso Txt_Conta.Text.Trim().Length > 0 Then
                    If CInt(IIf(IsNumeric(Txt_Zona.Text), Txt_Zona.Text, 0)) > 0 AndAlso CInt(IIf(IsNumeric(Txt_Livro.Text), Txt_Livro.Text, 0)) > 0 AndAlso CInt(IIf(IsNumeric(Txt_Conta.Text), Txt_Conta.Text, 0)) > 0 Then
                        ' Skips the query when the joined code equals istr_zlc_ctrl. Zone "01",
                        ' book "002" and account "0003" join to "010020003".
                        If istr_zlc_ctrl.Trim() <> Txt_Zona.Text & Txt_Livro.Text & Txt_Conta.Text Then
                            ' Doubling single quotes keeps a quote inside the code from ending the
                            ' SQL string literal. The returned id overwrites Txt_Id.
                            Txt_Id.Text = CStr(Get_Value_Field_Table("`id`", CO_Table_Un_Consumidor, "`zlc` = '" & (Txt_Zona.Text & Txt_Livro.Text & Txt_Conta.Text).Replace("'", "''") & "'", 0, Integracao.BD_Falcon, False, True))

                            If CDbl(Txt_Id.Text) > 0 Then
                                Localizar(Convert.ToDouble(Txt_Id.Text), "")
                            Else
                                MessageBox.Show("Registro não localizado, tente outro!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                ' On a miss, book and account are cleared but zone is kept and
                                ' selected for a new entry.
                                Txt_Livro.Clear()
                                Txt_Conta.Clear()
                                Txt_Zona.Select()
                                Txt_Zona.SelectAll()
                            End If
                        End If
                    End If
                ElseIf Txt_Zlc.Text.Trim().Length > 0 Then
                    If CInt(IIf(IsNumeric(Txt_Zlc.Text), Txt_Zlc.Text, 0)) > 0 Then
                        ' Same check as for the joined parts, but the combined box's own text is
                        ' compared with istr_zlc_ctrl.
                        If istr_zlc_ctrl.Trim() <> Txt_Zlc.Text Then
                            ' Matches `zlc` against the combined box text as typed, with no
                            ' joining of parts.
                            Txt_Id.Text = CStr(Get_Value_Field_Table("`id`", CO_Table_Un_Consumidor, "`zlc` = '" & Txt_Zlc.Text.Replace("'", "''") & "'", 0, Integracao.BD_Falcon, False, True))

                            If CDbl(Txt_Id.Text) > 0 Then
                                Localizar(Convert.ToDouble(Txt_Id.Text), "")
                            Else
                                MessageBox.Show("Registro não localizado, tente outro!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                ' On a miss, the combined box is cleared and focused for another
                                ' try.
                                Txt_Zlc.Clear()
                                Txt_Zlc.Select()
                                Txt_Zlc.SelectAll()
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

End Class
