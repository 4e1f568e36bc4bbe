' Runs a consumer unit installation or removal movement. On load it checks the user's access and
' collaborator registration, fills the fields from icls_Parameters_Forms, looks up the related
' records and sets up the screen for the movement rule in istr_type_mov_unc. Saving a removal
' writes the call extension, meter and unit movement records, then clears the unit's links, each
' step only when the one before returned True. The ibln_control_search flag is shared between Load
' and the LostFocus handler. On closing, the form can call back into its owner through a method
' name stored in istr_Method_Exclude_Form_List.
Imports Falcon_Dic
Imports Falcon_Sup
Imports ADODB
Imports Falcon_Sys

Partial Public Class Frm_Movimento_Un_Consumidor_Dmv
    Inherits Form

    Private Sub Initialize_Controls()
        ' The view column is found from the control's own name, lowercased, with "txt_" removed.
        ' For example, Txt_Vl_Comprimento becomes "vl_comprimento". Renaming a text box therefore
        ' changes which column supplies its decimal format.
        Clas_Objetos.Set_Format_Field_Decimal(Txt_Vl_Comprimento, Clas_Objetos.CO_View_Ramal_Ligacao, Txt_Vl_Comprimento.Name.ToLower.Replace("txt_", ""))
        Clas_Objetos.Set_Format_Field_Decimal(Txt_Vl_Total_Comprimento, Clas_Objetos.CO_View_Ramal_Ligacao, Txt_Vl_Total_Comprimento.Name.ToLower.Replace("txt_", ""))
        Clas_Objetos.Set_Format_Field_Decimal(Txt_Vl_Total_Kg_Fase, Clas_Objetos.CO_View_Ramal_Ligacao, Txt_Vl_Total_Kg_Fase.Name.ToLower.Replace("txt_", ""))
        Clas_Objetos.Set_Format_Field_Decimal(Txt_Vl_Total_Kg_Neutro, Clas_Objetos.CO_View_Ramal_Ligacao, Txt_Vl_Total_Kg_Neutro.Name.ToLower.Replace("txt_", ""))
    End Sub
    Private Sub Frm_Movimento_Un_Consumidor_Dmv_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' This checks the movement profile in istr_type_mov_eq. On denial, the close button's
            ' click closes the form, and Exit Sub stops the rest of the load from running against
            ' a closing form.
            If Not Mod_Business_Rules.IsValid_Acess_Profile_Mov(istr_type_mov_eq) Then
                MessageBox.Show(Mod_Business_Rules.Message_Mov_Acess_Profile_Denied, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                Exit Sub
            End If

            ' The user must have a collaborator row whose id_user equals the logged-in user's Id
            ' in the BD_Falcon database. Otherwise the form closes in the same way.
            If Not Mod_Hand.Valid_Registry_Table("`id`", Clas_Objetos.CO_Table_Colaborador, "`id_user` = " & Clas_Main.Usuario.Id, Clas_Main.Integracao.BD_Falcon) Then
                MessageBox.Show(Mod_Business_Rules.Message_Register_Collaborator, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                Exit Sub
            End If

            'Destino é o [Owner], Origem é o [(Esta Classe)] 
            If Me.Owner IsNot Nothing Then
                ' The child form shows the same icon as the form that opened it.
                Me.Icon = Me.Owner.Icon
            End If

            ' Keeps the LostFocus lookups from firing while fields are filled in code. It is set
            ' back to True only at the end of this block. Any exception is reported and the form is
            ' closed.
            ibln_control_search = False

            ' Decimal formats are applied before any value is written, so the values filled in
            ' below are shown in the column's format.
            Initialize_Controls()

            ''Set Call Form
            With icls_Parameters_Forms
                ' When no parameters were passed, every field keeps its designer value and
                ' istr_type_mov_unc is not assigned here.
                If Not IsNothing(icls_Parameters_Forms) Then

                    Me.Txt_Id_Un_Consumidor.Text = .Id_Un_Consumer
                    ' IIf evaluates both branches, but only Nothing is mapped to an empty string,
                    ' so a missing description or zone/book/account identifier leaves the field
                    ' blank.
                    Me.Txt_Ds_Un_Consumidor.Text = IIf(IsNothing(.Ds_Un_Consumer), "", .Ds_Un_Consumer)

                    Me.Txt_Zona.Text = IIf(IsNothing(.Identifier_Zone), "", .Identifier_Zone)
                    Me.Txt_Livro.Text = IIf(IsNothing(.Identifier_Book), "", .Identifier_Book)
                    Me.Txt_Conta.Text = IIf(IsNothing(.Identifier_Account), "", .Identifier_Account)

                    ' This movement rule drives the title and locking below, and it chooses which
                    ' branch Save runs.
                    istr_type_mov_unc = .Rule_Mov

                    Me.Txt_Id_Eq_Medidor.Text = .Id_Eq_Meterage_Old
                    Me.Txt_Id_Ramal_Ligacao.Text = .Id_Call_Extension_Old

                    ' The caller's date is kept in idte_moviment as well as in the picker, so
                    ' later changes in the picker do not lose the date the caller sent.
                    idte_moviment = .Dt_Movimento
                    Me.Dtp_Dt_Movimento.Value = .Dt_Movimento

                    Me.Txt_Sequencia_Os.Text = .Id_Sequencia_Os
                    Me.Txt_Id_Os_Comercial.Text = .Protocol
                    Me.Txt_Id_Sub_Os_Comercial.Text = .SubProtocol

                    Me.Txt_Id_Pat.Text = .Id_Pat
                End If
            End With

            ' Localizar runs only after the caller's IDs are in the text boxes, so its lookups use
            ' those values.
            Localizar()
            '// The caller's asset period is looked up as a typed one is (dates and orders).
            If CDbl(IIf(IsNumeric(Me.Txt_Id_Pat.Text), Me.Txt_Id_Pat.Text, 0)) > 0 Then Localizar_Sub_Tabelas(Me.Txt_Id_Pat.Text, Clas_Objetos.CO_Table_Pat)

            ' For installation, the warehouse report fields for both meter and extension become
            ' read-only and leave the tab order, and the other-report buttons are disabled. For
            ' removal, only the title changes. Any other rule leaves the form untouched.
            Select Case istr_type_mov_unc
                Case Clas_Objetos.CO_Rule_Mov_Un_Consumer_Turn_On
                    Me.Text &= " - Instalação"
                    Me.Txt_Id_Laudo_Almox_EQ.ReadOnly = True
                    Me.Txt_Id_Laudo_Almox_EQ.TabStop = False
                    Me.Txt_Id_Laudo_Almox_RL.ReadOnly = True
                    Me.Txt_Id_Laudo_Almox_RL.TabStop = False
                    Me.Btn_Localiza_Outro_Laudo_EQ.Enabled = False
                    Me.Btn_Localiza_Outro_Laudo_EQ.TabStop = False
                    Me.Btn_Localiza_Outro_Laudo_RL.Enabled = False
                    Me.Btn_Localiza_Outro_Laudo_RL.TabStop = False
                Case Clas_Objetos.CO_Rule_Mov_Un_Consumer_Turn_Off
                    Me.Text &= " - Retirada / Desativação"
            End Select

            ' This counts how many consumer units reference this call extension, using the
            ' consumer unit table name with its backticks removed plus "_dlo". It runs only when
            ' the extension ID is a positive number.
            If CDbl(IIf(IsNumeric(Me.Txt_Id_Ramal_Ligacao.Text), Me.Txt_Id_Ramal_Ligacao.Text, 0)) > 0 Then
                Me.Txt_Qtd_Uc.Text = Mod_Hand.Get_Count_Registry_Table(Clas_Objetos.CO_Table_Un_Consumidor.Replace("`", "") & "_dlo", Clas_Objetos.CO_Column_Id_Ramal_Ligacao & " = " & Me.Txt_Id_Ramal_Ligacao.Text, Clas_Main.Integracao.BD_Falcon)
            End If


            ' A count above one means the extension is shared. Save then skips the extension
            ' removal record, but it still unlinks this unit.
            If CInt(IIf(IsNumeric(Me.Txt_Qtd_Uc.Text), Me.Txt_Qtd_Uc.Text, 0)) > 1 Then
                MessageBox.Show("Esta unidade consumidora está em um ramal agrupado." & vbNewLine &
                                "O ramal não será desativado." & vbNewLine &
                                "Será removido o vínculo dessa unidade cnsumidora!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            '*****************************************************************************************************

            If CLng(IIf(IsNumeric(Me.Txt_Sequencia_Os.Text), Me.Txt_Sequencia_Os.Text, 0)) > 0 Then
                ' The service-order sequence is looked up only when it parses to a positive Long.
                ' The other two arguments are passed as zero.
                Localizar_Os_Comercial(CLng(IIf(IsNumeric(Me.Txt_Sequencia_Os.Text), Me.Txt_Sequencia_Os.Text, 0)), 0, 0)
            End If


            ' Focus is set three times in a row. The last call wins, so the user starts on the
            ' sequence field with its text selected.
            Me.Dtp_Dt_Movimento.Select()

            Me.Tcl_Dados.SelectedTab = Me.Tcl_Dados_Tpg_Principal

            Me.Txt_Sequencia_Os.Select()
            Me.Txt_Sequencia_Os.SelectAll()

            ' Lookups are re-enabled only after a load without errors. If an exception occurs, the
            ' flag stays False while the form closes.
            ibln_control_search = True

        Catch ex As Exception
            ' Any failure in the load steps above is shown with its message, and the form is
            ' closed.
            MessageBox.Show("Erro: " & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
        End Try

    End Sub
    ''' <summary>
    ''' When this form has closed, its owner comes back to the front and this instance is disposed.
    ''' </summary>
    Private Sub Frm_Movimento_Un_Consumidor_Dmv_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        'Destino é o [Owner], Origem é o [(Esta Classe)]

        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If

        Me.Dispose()
    End Sub
    ''' <summary>
    ''' The owner method is late-bound by name and receives this form as its argument. A blank name
    ''' skips the call, as does a form with no owner.
    ''' </summary>
    Private Sub Frm_Movimento_Un_Consumidor_Dmv_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        'Destino é o [Owner], Origem é o [(Esta Classe)]

        If Not Me.Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If

    End Sub

    ''' <summary>
    ''' Ctrl+S saves and Ctrl+F closes. Without Ctrl, Enter acts like Tab and Escape closes.
    ''' SuppressKeyPress keeps each of these keys from also reaching the focused control.
    ''' </summary>
    Private Sub Frm_Movimento_Un_Consumidor_Dmv_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown


        'Movimentação do Foco do Mouse
        If e.Control Then
            Select Case e.KeyCode
                Case Keys.S
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    'Destino é o [(Esta Classe)], Origem é o [Btn_Fechar] 
                Case Keys.F
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            End Select
        Else
            Select Case e.KeyCode
                Case Keys.Enter
                    e.SuppressKeyPress = True
                    ' The arguments mean: move forward, stop only on TabStop controls, include
                    ' nested containers, and do not wrap. On the last control in tab order, focus
                    ' stays where it is.
                    SelectNextControl(Me.ActiveControl, True, True, True, False)
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Every close path in the form goes through this click, including the ones in Load, the
    ''' keyboard and Save.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim ibln_Desativa_Equipamento As Boolean
        Dim ibln_Continue As Boolean

        ' The result is True when either box is checked. The extension box wins when it is True,
        ' otherwise the meter box's value is used. For example, extension unchecked and meter
        ' checked gives True.
        ibln_Desativa_Equipamento = IIf(Me.Chk_Desativa_Ramal_Ligacao.Checked, Me.Chk_Desativa_Ramal_Ligacao.Checked, Me.Chk_Desativa_Eq_Medidor.Checked)
        ibln_Continue = True
        Try
            ' Saving proceeds only while the validation analysis text is blank. Any text there
            ' sends the user to the validation tab instead.
            If Me.Txt_Analise_Requisicao.Text.Trim.Length = 0 Then

                ' A positive asset period ID is required, otherwise the user is warned and nothing
                ' is written. Txt_Dt_Inicio and Txt_Dt_Termino are read with CDate, and an invalid
                ' date throws into the Catch below.
                If CDbl(IIf(IsNumeric(Me.Txt_Id_Pat.Text), Me.Txt_Id_Pat.Text, 0)) > 0 Then
                    Select Case istr_type_mov_unc
                        Case Clas_Objetos.CO_Rule_Mov_Un_Consumer_Turn_On
                            ' A movement date outside the asset period asks for confirmation, with
                            ' No as the default button. Answering No sets ibln_Continue to False
                            ' and leads to the not-successful message.
                            If Not Mod_Business_Rules.IsValid_Dmv_Period_Date_Patrimony(Me.Dtp_Dt_Movimento.Value.Date, CDate(Me.Txt_Dt_Inicio.Text), CDate(Me.Txt_Dt_Termino.Text)) Then
                                ibln_Continue = IIf(MessageBox.Show(Mod_Business_Rules.Message_Dmv_Period_Date_Patrimony & vbNewLine & vbNewLine & "Deseja continuar mesmo assim?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes, True, False)
                            End If

                            If ibln_Continue Then

                            End If

                        Case Clas_Objetos.CO_Rule_Mov_Un_Consumer_Turn_Off

                            If Not Mod_Business_Rules.IsValid_Dmv_Period_Date_Patrimony(Me.Dtp_Dt_Movimento.Value.Date, CDate(Me.Txt_Dt_Inicio.Text), CDate(Me.Txt_Dt_Termino.Text)) Then
                                ibln_Continue = IIf(MessageBox.Show(Mod_Business_Rules.Message_Dmv_Period_Date_Patrimony & vbNewLine & vbNewLine & "Deseja continuar mesmo assim?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes, True, False)
                            End If

                            If ibln_Continue Then

                                ' For example, a Qtd_Uc of "2" skips this extension record, while
                                ' "1" or a non-numeric value (read as 0) writes it.
                                If Not CInt(IIf(IsNumeric(Me.Txt_Qtd_Uc.Text), Me.Txt_Qtd_Uc.Text, 0)) > 1 Then

                                    ' This records the extension removal with the Remove rule, and
                                    ' whether the extension is deactivated comes from its own
                                    ' checkbox. The IDs are converted with CDbl or CLng without a
                                    ' numeric check, so empty text throws into the Catch.
                                    ibln_Continue = Mod_Query.Add_Call_Extension_Dmv(0,
                                                                CDbl(Me.Txt_Id_Ramal_Ligacao.Text),
                                                                CDbl(Me.Txt_Id_Un_Consumidor.Text),
                                                                Nothing,
                                                                Me.Dtp_Dt_Movimento.Value,
                                                                Clas_Objetos.CO_Rule_Mov_Eq_Remove,
                                                                Nothing,
                                                                13,
                                                                Me.Chk_Desativa_Ramal_Ligacao.Checked,
                                                                Nothing,
                                                                CLng(Me.Txt_Id_Regiao.Text),
                                                                CInt(IIf(IsNumeric(Me.Txt_Qtd_Uc.Text), Me.Txt_Qtd_Uc.Text, 0)),
                                                                Me.Txt_Observacao.Text,
                                                                Me.Txt_Sequencia_Os.Text,
                                                                Me.Txt_Id_Os_Comercial.Text,
                                                                Me.Txt_Id_Sub_Os_Comercial.Text,
                                                                Me.Txt_Id_Pat.Text,
                                                                0,
                                                                Me.Txt_Id_Pat_Det_Old.Text,
                                                                CDbl(IIf(IsNumeric(Me.Txt_Id_Laudo_Almox_RL.Text), Me.Txt_Id_Laudo_Almox_RL.Text, 0)),
                                                                Me.Txt_Ds_Laudo_Almox_RL.Text,
                                                                Nothing,
                                                                "",
                                                                Me.Txt_Analise_Laudo_Ramal_Ligacao.Text,
                                                                Me.Txt_Parecer_Ramal_Ligacao.Text)

                                End If

                                ' Each write below runs only if the previous one returned True. A
                                ' False stops the remaining writes, but writes already done are
                                ' not undone in this method.
                                If ibln_Continue Then
                                    ' Passing Nothing for the extension removes this unit's link
                                    ' to its call extension, after the extension movement.
                                    ibln_Continue = Mod_Query.Upd_Un_Consumer_Call_Extension(Nothing, CDbl(Me.Txt_Id_Un_Consumidor.Text))
                                End If

                                If ibln_Continue Then
                                    ' This records the meter removal in the same way as the
                                    ' extension. Its deactivate flag comes from the meter
                                    ' checkbox, and the report ID falls back to 0 when not
                                    ' numeric.
                                    ibln_Continue = Mod_Query.Add_Eq_Meterage_Dmv(0,
                                                            CDbl(Me.Txt_Id_Eq_Medidor.Text),
                                                            CDbl(Me.Txt_Id_Un_Consumidor.Text),
                                                            Nothing,
                                                            Me.Dtp_Dt_Movimento.Value,
                                                            Clas_Objetos.CO_Rule_Mov_Eq_Remove,
                                                            Nothing,
                                                            13,
                                                            Me.Chk_Desativa_Eq_Medidor.Checked,
                                                            Nothing,
                                                            CLng(Me.Txt_Id_Regiao.Text),
                                                            Me.Txt_Observacao.Text,
                                                            Me.Txt_Sequencia_Os.Text,
                                                            Me.Txt_Id_Os_Comercial.Text,
                                                            Me.Txt_Id_Sub_Os_Comercial.Text,
                                                            Me.Txt_Id_Pat.Text,
                                                            0,
                                                            Me.Txt_Id_Pat_Det_Old.Text,
                                                            CDbl(IIf(IsNumeric(Me.Txt_Id_Laudo_Almox_EQ.Text), Me.Txt_Id_Laudo_Almox_EQ.Text, 0)),
                                                            Me.Txt_Ds_Laudo_Almox_EQ.Text,
                                                            Nothing,
                                                            "",
                                                            Me.Txt_Analise_Laudo_Eq_Medidor.Text,
                                                            Me.Txt_Parecer_Eq_Medidor.Text)
                                End If

                                If ibln_Continue Then
                                    ' Passing Nothing clears the unit's meter link, mirroring the
                                    ' extension unlink above.
                                    ibln_Continue = Mod_Query.Upd_Un_Consumer_Eq_Meterage(Nothing, CDbl(Me.Txt_Id_Un_Consumidor.Text))
                                End If

                                If ibln_Continue Then
                                    ' The unit's own movement is written last, with the Turn_Off
                                    ' rule and the combined flag, so it is deactivated when either
                                    ' the extension or the meter is.
                                    ibln_Continue = Mod_Query.Add_Un_consumer_Dmv(CDbl(Me.Txt_Id_Un_Consumidor.Text),
                                                            Me.Dtp_Dt_Movimento.Value,
                                                            Clas_Objetos.CO_Rule_Mov_Un_Consumer_Turn_Off,
                                                            CLng(Me.Txt_Id_Tipo_Unc_Movimento.Text),
                                                            ibln_Desativa_Equipamento,
                                                            Nothing,
                                                            CLng(Me.Txt_Id_Regiao.Text),
                                                            Me.Txt_Observacao.Text,
                                                            Me.Txt_Sequencia_Os.Text,
                                                            Me.Txt_Id_Os_Comercial.Text,
                                                            Me.Txt_Id_Sub_Os_Comercial.Text,
                                                            Me.Txt_Id_Pat.Text,
                                                            0,
                                                            Me.Txt_Id_Pat_Det_Old.Text,
                                                            0,
                                                            "",
                                                            0,
                                                            "")
                                End If

                            End If

                    End Select
                Else
                    MessageBox.Show("Não foi selecionado o período do patrimônio!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

                ' For a rule that matches no Case, ibln_Continue is still True, so the code
                ' reaches this success path.
                If ibln_Continue Then

                    ' This runs once all the movement writes have succeeded, with the meter and
                    ' extension IDs converted with CLng.
                    Mod_Query.Upd_Clients_Pending_Disable(CDbl(Me.Txt_Id_Un_Consumidor.Text),
                                                          CLng(Me.Txt_Id_Eq_Medidor.Text),
                                                          CLng(Me.Txt_Id_Ramal_Ligacao.Text),
                                                          Me.Dtp_Dt_Movimento.Value)

                    ' The nested IIf picks the wording: installation gives "ligação"; removal
                    ' gives "desligamento", plus " com desativação" when the combined flag is set.
                    ' Any other rule gives an empty phrase.
                    MessageBox.Show("Processo de " & IIf(istr_type_mov_unc = Clas_Objetos.CO_Rule_Mov_Un_Consumer_Turn_On,
                                                         "ligação",
                                                         IIf(istr_type_mov_unc = Clas_Objetos.CO_Rule_Mov_Un_Consumer_Turn_Off,
                                                             "desligamento" & IIf(ibln_Desativa_Equipamento,
                                                                                  " com desativação",
                                                                                  ""),
                                                             "")) & ", realizada com sucesso!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)

                    ' The form closes only on success. After a failure it stays open with the
                    ' user's input kept.
                    Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                Else
                    MessageBox.Show("Processo de " & IIf(istr_type_mov_unc = Clas_Objetos.CO_Rule_Mov_Un_Consumer_Turn_On,
                                                         "ligação",
                                                         IIf(istr_type_mov_unc = Clas_Objetos.CO_Rule_Mov_Un_Consumer_Turn_Off,
                                                             "desligamento" & IIf(ibln_Desativa_Equipamento,
                                                                                  " com desativação",
                                                                                  ""),
                                                             "")) & ", não foi bem sucedido!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show("Existe inconsistências a serem resolvidas!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Tcl_Dados.SelectedTab = Me.Tcl_Dados_Tpg_Validacao
                Exit Sub
            End If

        Catch ex As Exception

            ' A database error, when the ADODB connection has recorded one, is shown in place of
            ' the .NET exception text, using the most recent entry in its Errors collection.
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    MessageBox.Show("Erro: " & .Errors(.Errors.Count - 1).Description, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("Erro: " & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End With

        End Try
    End Sub

    ''' <summary>
    ''' One handler serves both search buttons. Clas_Objetos works out from the sender which field
    ''' and sub-table to search.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Tipo_Unc_Movimento.Click, _
                                                                                        Btn_Localiza_Pat.Click
        Call Clas_Objetos.Search_Sub_Table_Click(Me, sender, "", "", "", False)
    End Sub
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ult_Tipo_Unc_Movimento.Click, _
                                                                                               Btn_Reg_Pri_Tipo_Unc_Movimento.Click, _
                                                                                               Btn_Reg_Prox_Tipo_Unc_Movimento.Click, _
                                                                                               Btn_Reg_Ant_Tipo_Unc_Movimento.Click

        Dim actControl() As Control
        Dim FormSelected As Form = Nothing

        ' The related field controls are collected from the clicked button's name. This decides
        ' which sub-table's first/previous/next/last record is loaded.
        actControl = Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, CStr(sender.name), False, "", True, True, False, False, "")

        Clas_Objetos.Navigate_Sub_Tables(sender, actControl, "", "", FormSelected)

        ' Report texts are refreshed after every navigation, so they match the record now shown.
        Call Set_Text_Laudo()

    End Sub
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Tipo_Unc_Movimento.Click, Btn_Cadastro_Pat.Click

        Dim objCall_Forms As New Clas_Forms.Call_Forms

        Dim objTextBox As TextBox = Nothing
        Dim objActControl() As Control
        Dim con As TextBox

        ' The ID text box is found by replacing the registration-button prefix in the sender's
        ' name with the ID text-box prefix, searching nested containers too.
        objActControl = Me.Controls.Find(sender.Name.ToString.Replace(Clas_Objetos.CO_Button_Registration, Clas_Objetos.CO_TextBox_Id), True)

        For Each obj As Control In objActControl
            con = CType(obj, TextBox)
            If TypeOf con Is TextBox Then
                objTextBox = con
            End If
        Next

        ' Non-numeric ID text opens the registration form with Id 0.
        objCall_Forms.Id = CDbl(IIf(IsNumeric(objTextBox.Text), objTextBox.Text, 0))


        Call Mod_Forms.Call_Form(Me, sender, objCall_Forms)

    End Sub


    Private Sub Btn_Localiza_Outro_Laudo_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Outro_Laudo_RL.Click, Btn_Localiza_Outro_Laudo_EQ.Click

        ' The button name's suffix, "RL" or "EQ", tells the lookup which warehouse report to
        ' change. For example, Btn_Localiza_Outro_Laudo_EQ passes "EQ".
        Call Localizar_Laudo_Almoxarifado(True, sender.Name.Replace("Btn_Localiza_Outro_Laudo_", ""))

    End Sub

    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Unc_Movimento.LostFocus, Txt_Id_Pat.LostFocus
        ' The flag is False while Load fills the fields, which keeps this handler from running
        ' lookups for values set in code.
        If ibln_control_search Then
            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                ' The lookup is skipped when the typed ID equals idbl_Ctrl_Ids, so leaving a field
                ' without changing its value does not search again.
                If idbl_Ctrl_Ids = Convert.ToDouble(sender.Text) Then
                    Exit Sub
                End If

                ' The table to search is derived from the text box's own name, so each of the two
                ' handled fields searches its own sub-table.
                Call Localizar_Sub_Tabelas(sender.text, Normalize_Table_Name(sender.Name))

            End If
        End If
    End Sub

End Class
