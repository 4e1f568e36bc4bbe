Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Mod_Query

'// Carga, fechamento, eventos e gravação da movimentação de equipamento seccionador (como nas de transformador e regulador).
Partial Public Class Frm_Movimento_Eq_Seccionador_Dmv

#Region "Carga e fechamento"

    '// Como na movimentação de transformador: perfil e colaborador, a unidade e o modo vindos de quem abriu, datas, OS e padrões.
    Private Sub Frm_Movimento_Eq_Seccionador_Dmv_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The whole Load runs inside this Try. If something throws after ibln_control_search is
        ' cleared below, only the "Erro!" message appears, the form stays open as far as it was
        ' filled, and the flag stays False, so the focus and lost-focus lookups stay off.
        Try
            ' The date comes from the database server, not the local clock. It is the fallback for
            ' both date pickers when no movement date was set.
            Dim ldte_Server_Date As Date = Falcon_Sup.Clas_MySQL.Get_Date_Hour_MySQL

            ' Without the movement access profile for this movement type, the form closes through
            ' the toolbar button.
            If Not IsValid_Acess_Profile_Mov(istr_type_mov_eq) Then
                MessageBox.Show(Message_Mov_Acess_Profile_Denied, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                ' Leaving here keeps the rest of Load from filling a form that is already being
                ' closed.
                Exit Sub
            End If
            ' The logged-in user's id must have a row in the collaborator table of the Falcon
            ' database. The criterion is built by concatenating that id into the text.
            If Not Valid_Registry_Table("`id`", CO_Table_Colaborador, "`id_user` = " & Usuario.Id, Integracao.BD_Falcon) Then
                MessageBox.Show(Message_Register_Collaborator, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                Exit Sub
            End If

            If Owner IsNot Nothing Then Icon = Owner.Icon
            ' While this is False, the GotFocus capture, the lost-focus lookups, the "desativa"
            ' TextChanged lookup and the date picker key nudge are all off. It is switched back on
            ' only at the end of the Try.
            ibln_control_search = False

            ' The parameters object carries what the opening window passed: the asset and its
            ' period, the disconnector unit, the movement rule and the id of the device to remove.
            With icls_Parameters_Forms
                '// O patrimônio dado por quem abriu fica travado.
                If Val(.Id_Pat & "") > 0 Then
                    Txt_Id_Pat.Text = .Id_Pat
                    Txt_Ds_Pat.Text = .Ds_Pat
                    ' Save reads these boxes back with CDate, so the text written here must parse
                    ' in the current culture.
                    Txt_Dt_Inicio.Text = Format(.Dt_Pat_Start, "dd/MM/yyyy")
                    Txt_Dt_Termino.Text = Format(.Dt_Pat_Finish, "dd/MM/yyyy")
                    Txt_Id_Pat.ReadOnly = True
                    Txt_Id_Pat.TabStop = False
                    Btn_Cadastro_Pat.Enabled = False
                    Btn_Localiza_Pat.Enabled = False
                    Search_Patrimony()
                End If
                ' The disconnector unit fields are filled from the parameters in every mode, even
                ' when another unit tab ends up selected below.
                Txt_Id_Un_Seccionador.Text = .Id_Un_Disconnector
                Txt_In_Un_Seccionador.Text = .In_Un_Disconnector
                Txt_Ds_Un_Seccionador.Text = .Ds_Un_Disconnector
                '// Aberta pela lista de chaves de uma unidade (transformadora, reguladora, compensador), a unidade de destino é a dessa janela.
                Dim lobj_Unit As Form = Owner?.Owner
                ' Owner?.Owner yields Nothing when either window is missing, and the unit key is
                ' then empty. For example, a grand-owner named "Frm_Cadastro_Un_Regulador" gives
                ' the key "Un_Regulador".
                Dim lstr_Unit As String = If(lobj_Unit Is Nothing, "", lobj_Unit.Name.Replace("Frm_Cadastro_", ""))
                ' An empty key, or a name with no matching tab, skips the copy. If the tab exists
                ' but a box is missing, Controls.Find(...)(0) throws, and the Try catches it.
                If lstr_Unit <> "Un_Seccionador" AndAlso Tcl_Instalacao.TabPages.ContainsKey("Tcl_Instalacao_Tpg_" & lstr_Unit) Then
                    ' The three boxes named with the unit key take the unit window's Txt_Id,
                    ' Txt_Instalacao and Txt_Descricao values.
                    Controls.Find("Txt_Id_" & lstr_Unit, True)(0).Text = lobj_Unit.Controls.Find("Txt_Id", True)(0).Text
                    Controls.Find("Txt_In_" & lstr_Unit, True)(0).Text = lobj_Unit.Controls.Find("Txt_Instalacao", True)(0).Text
                    Controls.Find("Txt_Ds_" & lstr_Unit, True)(0).Text = lobj_Unit.Controls.Find("Txt_Descricao", True)(0).Text
                    ' The selected tab later decides which unit id and unit key Save sends.
                    Tcl_Instalacao.SelectedTab = Tcl_Instalacao.TabPages("Tcl_Instalacao_Tpg_" & lstr_Unit)
                End If

                '// Instalação: sem chave a retirar nem laudo; retirada: sem chave nova nem saída; troca: as duas.
                Dim lbln_Install As Boolean = .Rule_Mov <> CO_Rule_Mov_Eq_Remove
                ' Install is True for any rule other than remove, and Remove for any rule other
                ' than install. So a replacement sets both flags.
                Dim lbln_Remove As Boolean = .Rule_Mov <> CO_Rule_Mov_Eq_Install
                ' The Choose index adds 1 for install and 2 for remove. Install only gives 1, " -
                ' Instalação". Remove only gives 2, " - Retirada / Desativação". Both give 3, " -
                ' Substituição".
                Text &= Choose(IIf(lbln_Install, 1, 0) + IIf(lbln_Remove, 2, 0), " - Instalação", " - Retirada / Desativação", " - Substituição")
                ' The new device always starts at 0 and is picked afterwards, by search, typing or
                ' registration.
                Txt_Id_Eq_Seccionador_New.Text = "0"
                ' The device to remove is taken from the parameters only when removing. IIf still
                ' reads .Id_Old in every mode.
                Txt_Id_Eq_Seccionador_Old.Text = IIf(lbln_Remove, .Id_Old, 0)
                Txt_Id_Laudo_Almox.Text = "0"
                Txt_Id_Saida_Almox.Text = "0"
                ' The old device is never typed. It stays locked and comes only from the
                ' parameters.
                Txt_Id_Eq_Seccionador_Old.ReadOnly = True
                Txt_Id_Eq_Seccionador_Old.TabStop = False
                Txt_Id_Eq_Seccionador_New.ReadOnly = Not lbln_Install
                Txt_Id_Eq_Seccionador_New.TabStop = lbln_Install
                ' The report box and its other-report button follow the remove flag. The exit box,
                ' the new-device box and its buttons follow the install flag.
                Txt_Id_Laudo_Almox.ReadOnly = Not lbln_Remove
                Txt_Id_Laudo_Almox.TabStop = lbln_Remove
                Txt_Id_Saida_Almox.ReadOnly = Not lbln_Install
                Txt_Id_Saida_Almox.TabStop = lbln_Install
                Btn_Localiza_Outro_Laudo.Enabled = lbln_Remove
                ' A disabled picker still gets a value below, but Save sends Nothing for any date
                ' whose flag is off.
                Dtp_Dt_Instalacao.Enabled = lbln_Install
                Dtp_Dt_Retirada.Enabled = lbln_Remove
                Btn_Localiza_Eq_Seccionador_New.Enabled = lbln_Install
                Btn_Cadastro_Eq_Seccionador_New.Enabled = lbln_Install
                Btn_Localiza_Eq_Seccionador_Old.Enabled = lbln_Remove
            End With

            '// Aberta pelo projeto é movimento de obra, senão de emergência.
            Txt_Id_Tipo_Pnt_Movimento.Text = IIf(Owner IsNot Nothing AndAlso Owner.Name = GetType(Frm_Cadastro_Prj).Name, Id_Type_Pnt_Moviment_Construction, Id_Type_Pnt_Moviment_Emergency)
            ' Focus starts on the movement-type box, because searching for the new device is
            ' refused until a type is set. GotFocus does nothing here, since the flag is still
            ' False.
            Txt_Id_Tipo_Pnt_Movimento.Select()
            Txt_Id_Tipo_Pnt_Movimento.SelectAll()

            ' A movement date in year 1900 or earlier, such as an unset Date (year 1), falls back
            ' to the server date. Setting Value raises ValueChanged, but the nudge is skipped
            ' while the flag is False.
            Dtp_Dt_Instalacao.Value = IIf(Year(idte_moviment) > 1900, idte_moviment, ldte_Server_Date)
            Dtp_Dt_Retirada.Value = IIf(Year(idte_moviment) > 1900, idte_moviment, ldte_Server_Date)

            ' Runs after the asset fields are filled, because the old-device lookup needs both an
            ' old id and an asset id.
            Search_Old_With_Period()
            ' Val reads leading digits: "12a" gives 12, and empty or non-numeric text gives 0,
            ' which skips the service order lookup.
            If Val(Txt_Sequencia_Os.Text) > 0 Then Search_Service_Order_Commercial(Val(Txt_Sequencia_Os.Text), 0, 0)

            Initialize_Value_Default()
            Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Principal
            ' Clears any "Old" or "New" marker left by the lookups above, so later lookups start
            ' untagged.
            istr_aux_search = String.Empty
            ' From here on, focus, change and date handlers run their lookups.
            ibln_control_search = True
        Catch ex As Exception
            ' The message is joined straight after "Erro!" with no space.
            MessageBox.Show("Erro!" & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Frm_Movimento_Eq_Seccionador_Dmv_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Owner IsNot Nothing Then Owner.BringToFront()
        ' Disposed explicitly once closed, so this instance is not reused.
        Dispose()
    End Sub

    Private Sub Frm_Movimento_Eq_Seccionador_Dmv_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' AndAlso means the exclude-method name is read only when there is an owner. An empty or
        ' blank name skips the call.
        If Owner IsNot Nothing AndAlso icls_Parameters_Forms.Method_Exclude_Form_List.Trim.Length > 0 Then
            ' The owner's method is called by name with this form as argument, so it can drop the
            ' form from its list.
            CallByName(Owner, icls_Parameters_Forms.Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

    '// Ctrl+S grava, Ctrl+F e Esc fecham, Enter passa ao próximo campo.
    Private Sub Frm_Movimento_Eq_Seccionador_Dmv_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape and Enter act only without Ctrl. Ctrl+Escape and Ctrl+Enter fall through and do
        ' nothing here.
        If e.Control AndAlso e.KeyCode = Keys.S Then
            e.SuppressKeyPress = True : Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
        ElseIf (e.Control AndAlso e.KeyCode = Keys.F) OrElse (Not e.Control AndAlso e.KeyCode = Keys.Escape) Then
            e.SuppressKeyPress = True : Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
        ElseIf Not e.Control AndAlso e.KeyCode = Keys.Enter Then
            ' Moves forward through tab stops, into nested controls, without wrapping past the
            ' last one.
            e.SuppressKeyPress = True : SelectNextControl(ActiveControl, True, True, True, False)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Close()
    End Sub

#End Region

#Region "Barra de Opções"

    '// Grava a movimentação pela regra do Falcon_Dic; inconsistências abertas na validação a recusam.
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' Starts True, so when the dates fall inside the period there is no prompt and the save
        ' goes ahead.
        Dim lbln_Return As Boolean = True
        ' Save derives the mode from istr_type_mov_eq, while Load used the parameters' Rule_Mov.
        ' The enabled controls match what is sent only when both hold the same rule.
        Dim lbln_Install As Boolean = istr_type_mov_eq <> CO_Rule_Mov_Eq_Remove
        Dim lbln_Remove As Boolean = istr_type_mov_eq <> CO_Rule_Mov_Eq_Install
        ' Any type other than install or remove is reported as "troca".
        Dim lstr_Process As String = IIf(istr_type_mov_eq = CO_Rule_Mov_Eq_Install, "instalação", IIf(istr_type_mov_eq = CO_Rule_Mov_Eq_Remove, "retirada", "troca"))

        Try
            ' Any text at all in the analysis box blocks saving and switches to the validation
            ' tab.
            If Txt_Analise_Requisicao.Text.Trim.Length > 0 Then
                MessageBox.Show("Existe inconsistências a serem resolvidas!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Validacao
                Exit Sub
            ElseIf CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) <= 0 Then
                MessageBox.Show("Não foi selecionado o período do patrimônio!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            '// Uma data fora do período do patrimônio só é gravada se o usuário confirmar.
            If (lbln_Install AndAlso Not IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Instalacao.Value.Date, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text))) OrElse
               (lbln_Remove AndAlso Not IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Retirada.Value.Date, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text))) Then
                ' Only the dates whose flag is set are checked, and one prompt covers both.
                ' Button2 makes No the default. A No leaves the result False, skips the add, and
                ' ends in the failure message. If a period box is empty, CDate throws and the
                ' Catch shows it.
                lbln_Return = (MessageBox.Show(Message_Dmv_Period_Date_Patrimony & vbCrLf & vbCrLf & "Deseja continuar mesmo assim?", Default_MessageBox_System,
                                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes)
            End If

            '// Instalação: só o novo; retirada: só o antigo (com a desativação); troca: os dois. A unidade é a da aba escolhida.
            If lbln_Return Then
                ' The unit id box is found by turning the tab name into a box name:
                ' "Tcl_Instalacao_Tpg_Un_Seccionador" becomes "Txt_Id_Un_Seccionador". A missing
                ' box yields Nothing, and Val of that is 0. The same motive id goes to whichever
                ' side is active, and the deactivate flag is sent only when removing. The last
                ' argument is the unit key.
                lbln_Return = Add_Eq_Disconnector_Dmv(IIf(lbln_Install, Val(Txt_Id_Eq_Seccionador_New.Text), 0), IIf(lbln_Remove, Val(Txt_Id_Eq_Seccionador_Old.Text), 0), Val(Controls.Find(Tcl_Instalacao.SelectedTab.Name.Replace("Tcl_Instalacao_Tpg_", "Txt_Id_"), True).FirstOrDefault?.Text),
                                     IIf(lbln_Install, Dtp_Dt_Instalacao.Value, Nothing), IIf(lbln_Remove, Dtp_Dt_Retirada.Value, Nothing), istr_type_mov_eq,
                                     IIf(lbln_Install, Val(Txt_Id_Tipo_Motivo_Movimento.Text), 0), IIf(lbln_Remove, Val(Txt_Id_Tipo_Motivo_Movimento.Text), 0),
                                     lbln_Remove AndAlso Chk_Desativa.Checked, Val(Txt_Id_Regiao_New.Text), Val(Txt_Id_Regiao_Old.Text), Txt_Observacao.Text,
                                     Val(Txt_Sequencia_Os.Text), Val(Txt_Id_Os_Comercial.Text), Val(Txt_Id_Sub_Os_Comercial.Text), Val(Txt_Id_Pat.Text),
                                     Val(Txt_Id_Pat_Det_New.Text), Val(Txt_Id_Pat_Det_Old.Text), Val(Txt_Id_Laudo_Almox.Text), Txt_Ds_Laudo_Almox.Text,
                                     Val(Txt_Id_Saida_Almox.Text), Txt_Ds_Saida_Almox.Text, Txt_Analise_Laudo.Text, Txt_Parecer.Text,
                                     Tcl_Instalacao.SelectedTab.Name.Replace("Tcl_Instalacao_Tpg_", ""))
            End If

            If lbln_Return Then
                ' On success the form closes through the toolbar button. On failure it stays open
                ' so the data can be changed.
                MessageBox.Show("Processo de " & lstr_Process & ", realizada com sucesso!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            Else
                MessageBox.Show("Processo de " & lstr_Process & ", não foi bem sucedido!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            With Falcon_Sup.Clas_MySQL.Adodb_Connection
                ' When the ADODB connection holds errors, the last one's description replaces the
                ' .NET message.
                MessageBox.Show("Erro: " & If(.Errors.Count > 0, .Errors(.Errors.Count - 1).Description, ex.Message), Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End With
        End Try
    End Sub

#End Region

#Region "Botões Localizar e Cadastros"

    ''' <summary>
    ''' Public so the F3 handler can reach it through CallByName by its name.
    ''' </summary>
    Public Sub Btn_Localiza_Eq_Seccionador_New_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Eq_Seccionador_New.Click
        '// A chave nova só é procurada depois de escolhido o tipo do movimento.
        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0)) > 0 Then
            ' Takes the last three characters of the button name, "New" for
            ' "Btn_Localiza_Eq_Seccionador_New", as the lookup marker.
            istr_aux_search = sender.Name.Substring(sender.Name.Length - 3, 3)
            ' The name with "_New" removed is passed together with the Falcon database, so the
            ' search runs against the device table shared with the old side.
            Search_Sub_Table_Click(Me, sender, "", Integracao.BD_Falcon, sender.Name.ToString.Replace("_New", ""), False)
        Else
            MessageBox.Show("O tipo do movimento não foi selecionado!" & vbCrLf & "Favor verifique.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Public Sub Btn_Localiza_Eq_Seccionador_Old_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Eq_Seccionador_Old.Click
        ' Marks the lookup as "Old" so the chosen record fills the removal side.
        istr_aux_search = "Old"
        Search_Sub_Table_Click(Me, sender, "", Integracao.BD_Falcon, sender.Name.ToString.Replace("_Old", ""), False)
    End Sub

    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Tipo_Pnt_Movimento.Click, Btn_Localiza_Tipo_Pnt_Causas.Click,
        Btn_Localiza_Pat.Click, Btn_Localiza_Tipo_Motivo_Movimento.Click, Btn_Localiza_Tipo_Pnt_Mov_Clas.Click
        istr_aux_search = String.Empty
        '// O patrimônio é filtrado pelos tipos permitidos ao tipo do movimento.
        If Normalize_Table_Name(sender.Name.ToString).ToLower = CO_Table_Pat Then
            ' The criteria chain runs from the movement-type id, to the asset types it allows, to
            ' the asset ids of those types. A non-numeric type is passed as 0.
            Search_Sub_Table_Click(Me, sender, Get_Criterion_Id_Patrimony_In_Id_Type_Patrimony(Get_Criterion_Id_Type_Patrimony_In_Type_Pnt_Moviment(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0))))
        Else
            Search_Sub_Table_Click(Me, sender)
        End If
    End Sub

    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ult_Tipo_Pnt_Movimento.Click, Btn_Reg_Pri_Tipo_Pnt_Movimento.Click,
        Btn_Reg_Prox_Tipo_Pnt_Movimento.Click, Btn_Reg_Ant_Tipo_Pnt_Movimento.Click, Btn_Reg_Ult_Tipo_Pnt_Causas.Click, Btn_Reg_Pri_Tipo_Pnt_Causas.Click,
        Btn_Reg_Prox_Tipo_Pnt_Causas.Click, Btn_Reg_Ant_Tipo_Pnt_Causas.Click, Btn_Reg_Ult_Tipo_Motivo_Movimento.Click, Btn_Reg_Pri_Tipo_Motivo_Movimento.Click,
        Btn_Reg_Prox_Tipo_Motivo_Movimento.Click, Btn_Reg_Ant_Tipo_Motivo_Movimento.Click, Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Click, Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Click,
        Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Click, Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Click
        ' After moving to another record, Set_Text_Report refreshes the report text.
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.name), "", "", Nothing)
        Set_Text_Report()
    End Sub

    Public Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Eq_Seccionador_New.Click, Btn_Cadastro_Tipo_Pnt_Movimento.Click,
        Btn_Cadastro_Tipo_Pnt_Causas.Click, Btn_Cadastro_Pat.Click, Btn_Cadastro_Tipo_Motivo_Movimento.Click, Btn_Cadastro_Tipo_Pnt_Mov_Clas.Click
        Dim lcls_parameters_forms As New Falcon_Dic.Clas_Forms.Call_Forms
        ' The Id box is found by swapping the registration button prefix for the text box prefix.
        ' FirstOrDefault and ?. make a missing box Nothing, which IsNumeric rejects, so Id becomes
        ' 0.
        Dim ltxt_id As Control = Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True).FirstOrDefault

        lcls_parameters_forms.Id = IIf(IsNumeric(ltxt_id?.Text), ltxt_id?.Text, 0)
        '// O cadastro da chave nova recebe o projeto, o patrimônio e a data de instalação.
        If sender.Name.ToString.EndsWith("_New") Then
            ' Only the new-device registration gets the alias, the project, the asset, the item
            ' type and the installation date, and the marker "New".
            lcls_parameters_forms.Rule_Alias = "_New"
            istr_aux_search = "New"
            lcls_parameters_forms.Id_Project = icls_Parameters_Forms.Id_Project
            lcls_parameters_forms.Sg_Project = icls_Parameters_Forms.Sg_Project
            lcls_parameters_forms.Ds_Project = icls_Parameters_Forms.Ds_Project
            lcls_parameters_forms.Id_Pat = icls_Parameters_Forms.Id_Pat
            lcls_parameters_forms.Ds_Pat = icls_Parameters_Forms.Ds_Pat
            lcls_parameters_forms.Id_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Id_Tipo_Prj_Movto_Item
            lcls_parameters_forms.Sg_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item
            lcls_parameters_forms.Ds_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item
            lcls_parameters_forms.Dt_Movimento = Dtp_Dt_Instalacao.Value
            ' The rule and the old device id are passed on only for a replacement.
            If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Replace Then
                lcls_parameters_forms.Rule_Mov = icls_Parameters_Forms.Rule_Mov
                lcls_parameters_forms.Id_Old = IIf(IsNumeric(Txt_Id_Eq_Seccionador_Old.Text), Txt_Id_Eq_Seccionador_Old.Text, 0)
            End If
        End If

        Call_Form(Me, sender, lcls_parameters_forms)
    End Sub

    Private Sub Btn_Localiza_Outro_Laudo_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Outro_Laudo.Click
        Search_Report_Warehouse(True)
        ' After choosing another report or exit, the form's information is checked again.
        Valid_Information()
    End Sub

    Private Sub Btn_Localiza_Outra_Saida_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Outra_Saida.Click
        Search_Requisition_Warehouse(True)
        Valid_Information()
    End Sub

#End Region

#Region "Caixas de Texto de Pesquisa"

    Private Sub Txt_Id_Eq_Seccionador_New_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Eq_Seccionador_New.LostFocus
        ' Looks up only while lookups are on, the id is positive, and the id changed since
        ' GotFocus captured it. The "New" marker is left set after the lookup.
        If ibln_control_search AndAlso Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 AndAlso idbl_ctrl_ids <> Convert.ToDouble(sender.Text) Then
            istr_aux_search = "New"
            Localizar_Sub_Tabelas(sender.Text, Normalize_Table_Name(sender.Name))
            Valid_Information()
        End If
    End Sub

    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Pnt_Movimento.LostFocus, Txt_Id_Tipo_Pnt_Causas.LostFocus,
        Txt_Id_Pat.LostFocus, Txt_Id_Tipo_Motivo_Movimento.LostFocus, Txt_Id_Tipo_Pnt_Mov_Clas.LostFocus
        If ibln_control_search Then
            istr_aux_search = String.Empty
            ' Read-only or disabled boxes are skipped, so a locked asset id does not query again.
            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 AndAlso idbl_ctrl_ids <> Convert.ToDouble(sender.Text) AndAlso
               Not sender.ReadOnly AndAlso sender.Enabled Then
                Localizar_Sub_Tabelas(sender.Text, Normalize_Table_Name(sender.Name))
                ' A changed asset also re-reads the old device, which needs the asset's period.
                If sender Is Txt_Id_Pat Then Search_Old_With_Period()
            End If
        End If
    End Sub

    '// A chave a retirar só é lida com o período definido (a busca o exige): na carga, se veio, e ao digitá-lo.
    Private Sub Search_Old_With_Period()
        ' Exits unless both the old device id and the asset id are positive.
        If Val(Txt_Id_Eq_Seccionador_Old.Text) <= 0 OrElse Val(Txt_Id_Pat.Text) <= 0 Then Exit Sub
        istr_aux_search = "Old"
        Localizar_Sub_Tabelas(Txt_Id_Eq_Seccionador_Old.Text, CO_Table_Eq_Seccionador)
        ' The "Old" marker exists only around this lookup.
        istr_aux_search = String.Empty
    End Sub

    '// F3 abre a pesquisa e F2 o cadastro do bloco da caixa (a chave pelo seu próprio botão).
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Eq_Seccionador_New.KeyDown,
        Txt_Id_Pat.KeyDown, Txt_Id_Tipo_Pnt_Causas.KeyDown, Txt_Id_Tipo_Pnt_Movimento.KeyDown, Txt_Id_Tipo_Pnt_Mov_Clas.KeyDown, Txt_Id_Tipo_Motivo_Movimento.KeyDown
        ' Only F3 and F2 on an editable, enabled box are handled. Every other key passes through
        ' unsuppressed.
        If sender.ReadOnly OrElse Not sender.Enabled OrElse (e.KeyCode <> Keys.F3 AndAlso e.KeyCode <> Keys.F2) Then Exit Sub
        e.SuppressKeyPress = True
        ' The button is found by swapping the text box prefix for the search prefix on F3 or the
        ' registration prefix on F2. Renaming either control breaks the shortcut.
        Dim lbot_button As Control = Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, If(e.KeyCode = Keys.F3, CO_Button_Search, CO_Button_Registration)), True).FirstOrDefault
        ' With no matching button, the key is swallowed and nothing else happens.
        If lbot_button Is Nothing Then Exit Sub
        If e.KeyCode = Keys.F2 Then
            Btn_Cadastro_Sub_Tabelas_Click(lbot_button, e)
        ElseIf sender Is Txt_Id_Eq_Seccionador_New Then
            ' The new device's own search handler is called by its name plus "_Click", so its
            ' movement-type check and "New" marker still apply.
            CallByName(Me, lbot_button.Name & "_Click", CallType.Method, lbot_button, e)
        Else
            Btn_Localiza_Sub_Tabelas_Click(lbot_button, e)
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id_Eq_Seccionador_New.GotFocus, Txt_Sequencia_Os.GotFocus,
        Txt_Id_Tipo_Motivo_Movimento.GotFocus, Txt_Id_Tipo_Pnt_Movimento.GotFocus, Txt_Id_Tipo_Pnt_Causas.GotFocus, Txt_Id_Pat.GotFocus, Txt_Id_Tipo_Pnt_Mov_Clas.GotFocus,
        Txt_Id_Saida_Almox.GotFocus, Txt_Id_Laudo_Almox.GotFocus
        ' Read-only or disabled boxes capture nothing, so idbl_ctrl_ids keeps the last value
        ' captured.
        If ibln_control_search AndAlso Not sender.ReadOnly AndAlso sender.Enabled Then
            sender.SelectAll()
            ' Non-numeric text is captured as 0. LostFocus compares against this value to skip
            ' unchanged ids.
            idbl_ctrl_ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id_Eq_Seccionador_New.KeyPress, Txt_Sequencia_Os.KeyPress,
        Txt_Id_Tipo_Motivo_Movimento.KeyPress, Txt_Id_Tipo_Pnt_Movimento.KeyPress, Txt_Id_Tipo_Pnt_Causas.KeyPress, Txt_Id_Pat.KeyPress, Txt_Id_Tipo_Pnt_Mov_Clas.KeyPress,
        Txt_Id_Saida_Almox.KeyPress, Txt_Id_Laudo_Almox.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    '// A causa ou o motivo marcados como "desativa" marcam a desativação.
    Private Sub Txt_Id_Desativa_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Pnt_Causas.TextChanged, Txt_Id_Tipo_Motivo_Movimento.TextChanged
        ' Only ever turns the box on. Once checked, no lookup runs here, and the box is not
        ' cleared when the id changes.
        If ibln_control_search AndAlso IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 AndAlso Not Chk_Desativa.Checked Then
            ' Reads the "desativa" field of the cause or motive table for the typed id, defaulting
            ' to False.
            Chk_Desativa.Checked = Get_Value_Field_Table("`desativa`", If(sender Is Txt_Id_Tipo_Pnt_Causas, CO_Table_Tipo_Pnt_Causas, CO_Table_Tipo_Motivo_Movimento), "`id` = " & sender.Text, False, Integracao.BD_Falcon, False, False)
        End If
    End Sub

    Private Sub Txt_Sequencia_Os_LostFocus(sender As Object, e As EventArgs) Handles Txt_Sequencia_Os.LostFocus
        ' Unlike the Id boxes, any positive OS number triggers the lookup, changed or not.
        If ibln_control_search AndAlso IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
            Search_Service_Order_Commercial(sender.Text, 0, 0)
            Valid_Information()
        End If
    End Sub

    Private Sub Txt_Id_Laudo_Almox_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Laudo_Almox.LostFocus
        ' The report lookup runs only when the box is editable, which happens only when removing.
        ' The exit box below works the same way for installing.
        If ibln_control_search AndAlso Not sender.ReadOnly AndAlso IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
            Search_Report_Warehouse(False)
            Valid_Information()
        End If
    End Sub

    Private Sub Txt_Id_Saida_Almox_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Saida_Almox.LostFocus
        If ibln_control_search AndAlso Not sender.ReadOnly AndAlso IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
            Search_Requisition_Warehouse(False)
            Valid_Information()
        End If
    End Sub

    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(sender As Object, e As EventArgs) Handles Dtp_Dt_Retirada.ValueChanged, Dtp_Dt_Instalacao.ValueChanged
        ' Sends a Right arrow after each date change, which in a picker moves to the next date
        ' part. It is skipped during Load because the flag is off.
        If ibln_control_search Then SendKeys.Send("{Right}")
    End Sub

#End Region

End Class
