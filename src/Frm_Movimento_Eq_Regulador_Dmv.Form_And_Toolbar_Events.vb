' Drives a dialog that records an install, removal or replacement movement of a regulator
' equipment on a regulator unit, with the mode taken from istr_type_mov_eq. Load first checks the
' user's access profile and collaborator record, then copies unit fields from the owner's owner
' form when that form is Frm_Cadastro_Un_Regulador, loads data and adapts the caption and fields
' to the mode. Save validates pending issues and the patrimony period, then calls
' Add_Eq_Regulator_Dmv with mode-specific arguments. The ibln_control_search flag keeps the lookup
' handlers idle during load. idbl_Ctrl_Ids, captured on GotFocus, lets LostFocus skip a lookup
' when the id did not change.
Imports Falcon_Dic
Imports Falcon_Sup

Partial Public Class Frm_Movimento_Eq_Regulador_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Setup runs in a fixed order: permission checks, then owner-derived fields, then Localizar,
    ''' then mode and field rules, then focus. Each failed check closes the form through the toolbar
    ''' Close button and exits early.
    ''' </summary>
    Private Sub Frm_Movimento_Eq_Regulador_Dmv_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Server date and time from MySQL, used as the default for both date pickers when no
        ' movement date was preset.
        Dim Ldtm_Now As DateTime = Clas_MySQL.Get_Date_Hour_MySQL() 'Data e hora atuais.

        ' Exit Sub keeps the rest of the setup from running on a form that is already closing.
        If Mod_Business_Rules.IsValid_Acess_Profile_Mov(istr_type_mov_eq) = False Then
            MessageBox.Show(Mod_Business_Rules.Message_Mov_Acess_Profile_Denied,
                            Clas_Main.Default_MessageBox_System,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            Exit Sub
        End If 'Regras de perfil de acesso para movimentação de equipamentos!

        'Regra para permitir que o funcionário possa ser localizado somente pela matrícula dele.
        If Valid_Registry_Table("`id`", Clas_Objetos.CO_Table_Colaborador,
                                "`id_user` = " & Clas_Main.Usuario.Id,
                                Clas_Main.Integracao.BD_Falcon) = False Then
            ' Reached when no Colaborador row has id_user equal to the logged user's Id, so the
            ' movement could not be tied to an employee.
            MessageBox.Show(Mod_Business_Rules.Message_Register_Collaborator,
                            Clas_Main.Default_MessageBox_System,
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            Exit Sub
        End If 'Regra para validar usuário!

        ' Turned off while fields are filled in code, so the GotFocus and LostFocus handlers do
        ' not fire lookups or clear fields. It is turned back on at the end of Load.
        ibln_control_search = False

        If Owner IsNot Nothing Then
            Icon = Owner.Icon 'Inseri o ícone da instalação.

            ' Owner.Owner is the form that opened this form's opener. Unit id, installation and
            ' description are copied only when that form is the unit registration form.
            If Owner.Owner IsNot Nothing Then
                'PASSO 1 - Verificar se existe alguma instância aberta com o mesmo nome.
                If Owner.Owner.Name = GetType(Frm_Cadastro_Un_Regulador).Name Then
                    Txt_Id_Un_Regulador.Text = Get_Value_Field_Id(Owner.Owner, "Txt_Id")
                    Txt_In_Un_Regulador.Text = Get_Value_Field(Owner.Owner, "Txt_Instalacao")
                    Txt_Ds_Un_Regulador.Text = Get_Value_Field(Owner.Owner, "Txt_Descricao")
                End If
            End If
        End If

        ' Runs after the unit fields may have been filled from the registration form, so the data
        ' load can use them.
        Localizar() 'Carrega o bolsão de dados.

        'PASSO 2 - Carrega o formulário.
        Select Case istr_type_mov_eq
            ' The caption suffix is appended to the designer text, so the title reflects the
            ' chosen mode.
            Case CO_Rule_Mov_Eq_Install
                Text = Text & " - Instalação"
                Txt_Id_Laudo_Almox.ReadOnly = True
                Txt_Id_Laudo_Almox.TabStop = False
                Btn_Localiza_Outro_Laudo.Enabled = False
                Btn_Localiza_Outro_Laudo.TabStop = False
                'Desativada as caixas de laudo para esta movimentação e a opção de outro laudo em minuta.
            Case CO_Rule_Mov_Eq_Remove
                Text = Text & " - Retirada / Desativação"
            Case CO_Rule_Mov_Eq_Replace
                Text = Text & " - Substituição"
        End Select

        ' Regras_Campos decides whether an equipment is selected for this mode. When it returns
        ' False, the user is told and the form closes.
        If Regras_Campos() = True Then
            ' A movement date with a year of 1900 or earlier is treated as unset. For example, an
            ' uninitialised DateTime has year 1, so the server time Ldtm_Now is used instead.
            Dtp_Dt_Instalacao.Value = IIf(Year(idte_moviment) > 1900, idte_moviment, Ldtm_Now)
            Dtp_Dt_Retirada.Value = IIf(Year(idte_moviment) > 1900, idte_moviment, Ldtm_Now)
            ' Non-numeric text counts as 0 and skips the lookup. Text "12" becomes 12 and loads
            ' the commercial service order with the other two arguments as 0.
            If CLng(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)) > 0 Then
                Localizar_Os_Comercial(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0), 0, 0)
            End If

            'Controle de foco:
            Txt_Sequencia_Os.Select()
            Txt_Sequencia_Os.SelectAll()
        Else
            MessageBox.Show("Você precisa selecionar um equipamento para poder realizar a troca!",
                            Clas_Main.Default_MessageBox_System,
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
        End If

        ' Tab selection and focus are set again after both branches, so the main tab and the
        ' sequence box are active once loading completes.
        Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Principal

        'Controle de foco:
        Txt_Sequencia_Os.Select()
        Txt_Sequencia_Os.SelectAll() 'Forçar foco no elemento após carregamento completo do formulário!

        ibln_control_search = True

    End Sub

    ''' <summary>
    ''' The owner is raised before Dispose, so it becomes visible again when this form goes away.
    ''' </summary>
    Private Sub Frm_Movimento_Eq_Regulador_Dmv_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        If Owner IsNot Nothing Then Owner.BringToFront()
        Dispose()

    End Sub

    ''' <summary>
    ''' Late-bound call to the owner method whose name is stored in istr_Method_Exclude_Form_List,
    ''' with this form as the argument. A blank name skips the call.
    ''' </summary>
    Private Sub Frm_Movimento_Eq_Regulador_Dmv_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If Owner IsNot Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Keyboard shortcuts: Ctrl+S saves, Ctrl+F or Esc closes, and Enter moves forward to the next
    ''' tab-stop control, searching nested controls without wrapping. SuppressKeyPress stops the key
    ''' from also reaching the focused control.
    ''' </summary>
    Private Sub Frm_Movimento_Eq_Regulador_Dmv_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.Control = True Then
            Select Case e.KeyCode
                Case Keys.S
                    e.SuppressKeyPress = True : Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.F
                    e.SuppressKeyPress = True : Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

            End Select
        Else
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True : Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                Case Keys.Enter
                    e.SuppressKeyPress = True : SelectNextControl(ActiveControl, True, True, True, False)

            End Select
        End If

    End Sub 'Atalhos de teclado do formulário.

#Region "Barra de Opções"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Close()

    End Sub

    ''' <summary>
    ''' Lbol_Return starts True, so when the dates fall inside the patrimony period the save
    ''' proceeds with no prompt. It later holds either the user's answer or the save result.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim Lbol_Return As Boolean = True

        Try
            ' Any text in the requisition analysis box blocks saving and switches to the
            ' validation tab, where the issues are listed.
            If Txt_Analise_Requisicao.Text.Trim.Length > 0 Then
                MessageBox.Show("Existe inconsistências a serem resolvidas!",
                                Clas_Main.Default_MessageBox_System,
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)
                Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Validacao
                Exit Sub
            ElseIf CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) <= 0 Then
                MessageBox.Show("Não foi selecionado o período do patrimônio!",
                                Clas_Main.Default_MessageBox_System,
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Exclamation)
                Exit Sub
            End If 'Testa se existe alguma análise de requisição para ser resolvida!

            Select Case istr_type_mov_eq

                Case CO_Rule_Mov_Eq_Install 'A movimentação é uma instalação!

                    ' CDate converts the period start and end text. Text that is not a date
                    ' throws, and the Catch below reports it. The prompt defaults to No, so
                    ' pressing Enter cancels.
                    If Mod_Business_Rules.IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Instalacao.Value.Date,
                                                                            CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text)) = False Then
                        Lbol_Return = (MessageBox.Show(Mod_Business_Rules.Message_Dmv_Period_Date_Patrimony & vbCrLf & vbCrLf &
                                                       "Deseja continuar mesmo assim?", Clas_Main.Default_MessageBox_System,
                                                       MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes)
                    End If 'Valida se a data informada está fora do período do patrimônio!

                    If Lbol_Return = True Then
                        ' Installation passes the new equipment id with 0 for the old one, the
                        ' installation date with Nothing for removal, and the new reason, region
                        ' and patrimony detail. The old-side values are 0.
                        Lbol_Return = Add_Eq_Regulator_Dmv(Txt_Id_Eq_Regulador.Text, 0, Txt_Id_Un_Regulador.Text,
                                                           Dtp_Dt_Instalacao.Value, Nothing, CO_Rule_Mov_Eq_Install,
                                                           Txt_Id_Tipo_Motivo_Movimento.Text, 0, False, CLng(Txt_Id_Regiao.Text), 0,
                                                           Txt_Observacao.Text, Txt_Sequencia_Os.Text, Txt_Id_Os_Comercial.Text, Txt_Id_Sub_Os_Comercial.Text,
                                                           Txt_Id_Pat.Text, Txt_Id_Pat_Det.Text, 0,
                                                           IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0), Txt_Ds_Laudo_Almox.Text,
                                                           IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0), Txt_Ds_Saida_Almox.Text,
                                                           Txt_Analise_Laudo.Text, Txt_Parecer.Text)
                    End If 'Salva os dados!

                Case CO_Rule_Mov_Eq_Remove

                    If Mod_Business_Rules.IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Retirada.Value.Date,
                                                                            CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text)) = False Then
                        Lbol_Return = (MessageBox.Show(Mod_Business_Rules.Message_Dmv_Period_Date_Patrimony & vbCrLf & vbCrLf &
                                                       "Deseja continuar mesmo assim?", Clas_Main.Default_MessageBox_System,
                                                       MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes)
                    End If 'Valida se a data informada está fora do período do patrimônio!

                    If Lbol_Return = True Then
                        ' Removal mirrors installation: only old-side ids, the removal date, the
                        ' deactivate checkbox and the old region are passed, and the new-side
                        ' values are 0 or Nothing.
                        Lbol_Return = Add_Eq_Regulator_Dmv(0, Txt_Id_Eq_Regulador_Old.Text, Txt_Id_Un_Regulador.Text,
                                                           Nothing, Dtp_Dt_Retirada.Value, CO_Rule_Mov_Eq_Remove,
                                                           0, Txt_Id_Tipo_Motivo_Movimento.Text, Chk_Desativa.Checked, 0, CLng(Txt_Id_Regiao_Old.Text),
                                                           Txt_Observacao.Text, Txt_Sequencia_Os.Text, Txt_Id_Os_Comercial.Text, Txt_Id_Sub_Os_Comercial.Text,
                                                           Txt_Id_Pat.Text, 0, Txt_Id_Pat_Det_Old.Text,
                                                           IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0), Txt_Ds_Laudo_Almox.Text,
                                                           IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0), Txt_Ds_Saida_Almox.Text,
                                                           Txt_Analise_Laudo.Text, Txt_Parecer.Text)
                    End If

                Case CO_Rule_Mov_Eq_Replace

                    ' Both dates are checked, and a single prompt appears if either falls outside
                    ' the period.
                    If (Mod_Business_Rules.IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Instalacao.Value.Date, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text)) = False) OrElse
                    (Mod_Business_Rules.IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Retirada.Value.Date, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text)) = False) Then
                        Lbol_Return = (MessageBox.Show(Mod_Business_Rules.Message_Dmv_Period_Date_Patrimony & vbCrLf & vbCrLf &
                                                       "Deseja continuar mesmo assim?", Clas_Main.Default_MessageBox_System,
                                                       MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes)
                    End If 'Valida se a data informada está fora do período do patrimônio!

                    If Lbol_Return = True Then
                        ' Replacement sends both sides together and uses the same reason id for
                        ' the new and old equipment.
                        Lbol_Return = Add_Eq_Regulator_Dmv(Txt_Id_Eq_Regulador.Text, Txt_Id_Eq_Regulador_Old.Text, Txt_Id_Un_Regulador.Text,
                                                           Dtp_Dt_Instalacao.Value, Dtp_Dt_Retirada.Value, CO_Rule_Mov_Eq_Replace,
                                                           Txt_Id_Tipo_Motivo_Movimento.Text, Txt_Id_Tipo_Motivo_Movimento.Text,
                                                           Chk_Desativa.Checked, CLng(Txt_Id_Regiao.Text),
                                                           CLng(Txt_Id_Regiao_Old.Text),
                                                           Txt_Observacao.Text, Txt_Sequencia_Os.Text, Txt_Id_Os_Comercial.Text, Txt_Id_Sub_Os_Comercial.Text,
                                                           Txt_Id_Pat.Text, Txt_Id_Pat_Det.Text, Txt_Id_Pat_Det_Old.Text,
                                                           IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0), Txt_Ds_Laudo_Almox.Text,
                                                           IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0), Txt_Ds_Saida_Almox.Text,
                                                           Txt_Analise_Laudo.Text, Txt_Parecer.Text)
                    End If 'Salva os dados!

            End Select

            ' A No answer to the period prompt also leaves Lbol_Return False, so it shows the
            ' failure message. The nested IIf reports any mode other than install or remove as
            ' "troca".
            If Lbol_Return = True Then
                MessageBox.Show("Processo de " & IIf(istr_type_mov_eq = CO_Rule_Mov_Eq_Install, "instalação",
                                                     IIf(istr_type_mov_eq = CO_Rule_Mov_Eq_Remove, "retirada", "troca")) & ", realizada com sucesso!",
                                Clas_Main.Default_MessageBox_System,
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)
                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            Else
                MessageBox.Show("Processo de " & IIf(istr_type_mov_eq = CO_Rule_Mov_Eq_Install, "instalação",
                                                     IIf(istr_type_mov_eq = CO_Rule_Mov_Eq_Remove, "retirada", "troca")) & ", não foi bem sucedido!",
                                Clas_Main.Default_MessageBox_System,
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            ' When the ADODB connection holds errors, the description of the last one is shown
            ' instead of the .NET exception message.
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    MessageBox.Show("Erro: " & .Errors(.Errors.Count - 1).Description, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("Erro: " & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End With
        End Try

    End Sub

#End Region

#Region "Botões Localizar e Cadastros"

    ''' <summary>
    ''' Shared handler for the three search buttons. Search_Sub_Table_Click uses the sender to
    ''' decide which sub-table to search.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Pat.Click,
    Btn_Localiza_Eq_Regulador.Click, Btn_Localiza_Tipo_Motivo_Movimento.Click

        Search_Sub_Table_Click(Me, sender, "", "", "", False)

    End Sub

    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ult_Tipo_Motivo_Movimento.Click,
    Btn_Reg_Pri_Tipo_Motivo_Movimento.Click, Btn_Reg_Prox_Tipo_Motivo_Movimento.Click, Btn_Reg_Ant_Tipo_Motivo_Movimento.Click

        ' Collects the form controls linked to the clicked navigation button's sub-table, found by
        ' its name, for Navigate_Sub_Tables to fill.
        Dim Lara_Collection() As Control = Get_Control_Fields_Sub_Tables(Me, sender.name, False, "", True, True, False, False, "") 'Armazena os campos do formulário.

        Navigate_Sub_Tables(sender, Lara_Collection, "", "", Nothing)
        ' Refreshes the laudo text after navigation may have changed the related record.
        Set_Text_Laudo() 'Navegue pelos registros!

    End Sub

    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Pat.Click, Btn_Cadastro_Eq_Regulador.Click, Btn_Cadastro_Tipo_Motivo_Movimento.Click

        Dim Lobj_Call_Forms As Clas_Forms.Call_Forms
        Dim Ltxt_Dummy As TextBox = Nothing

        ' The id text box name comes from the button name by replacing CO_Button_Registration with
        ' CO_TextBox_Id. The last matching TextBox is kept.
        For Each Lobj_Control As TextBox In Me.Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)
            If TypeOf Lobj_Control Is TextBox Then Ltxt_Dummy = Lobj_Control
        Next

        ' Non-numeric id text is sent as 0 to the form that Call_Form opens.
        Lobj_Call_Forms.Id = IIf(IsNumeric(Ltxt_Dummy.Text), Ltxt_Dummy.Text, 0)
        Call_Form(Me, sender, Lobj_Call_Forms)

    End Sub

    Private Sub Btn_Localiza_Outro_Laudo_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Outro_Laudo.Click

        Localizar_Laudo_Almoxarifado(True) 'Seleciona outro laudo!

    End Sub

#End Region

#Region "Caixas de Texto de Pesquisa"

    ''' <summary>
    ''' Looks up only when searching is enabled and the id is positive and differs from the value
    ''' captured on GotFocus. For example, leaving 5 unchanged does nothing, while 0 or blank clears
    ''' the related fields.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Pat.LostFocus, Txt_Id_Eq_Regulador.LostFocus, Txt_Id_Tipo_Motivo_Movimento.LostFocus

        If ibln_control_search = True Then
            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.Text) Then
                    Localizar_Sub_Tabelas(sender.text, Normalize_Table_Name(sender.Name))
                End If
            Else
                Fields_Clear(Me, sender)
            End If
        End If 'Atingir esta condição, pesquisar!

    End Sub

    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Pat.KeyDown, Txt_Id_Eq_Regulador.KeyDown, Txt_Id_Tipo_Motivo_Movimento.KeyDown

        Select Case e.KeyCode
            Case Keys.F3
                Dim Lbtn_Dummy As Button = Nothing
                e.SuppressKeyPress = True

                ' F3 finds the matching search button by replacing CO_TextBox_Id with
                ' CO_Button_Search in the box's name. It then calls the method named by
                ' CO_Method_Button_Search_Sub_Tables with that button as sender.
                For Each Lobj_Control As Button In Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)
                    If TypeOf Lobj_Control Is Button Then Lbtn_Dummy = Lobj_Control
                Next

                CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Lbtn_Dummy, e)
        End Select

    End Sub

    ''' <summary>
    ''' Records the id held when the box is entered, so LostFocus can tell whether it changed.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id_Pat.GotFocus, Txt_Id_Laudo_Almox.GotFocus, Txt_Sequencia_Os.GotFocus, Txt_Id_Saida_Almox.GotFocus, Txt_Id_Eq_Regulador.GotFocus, Txt_Id_Tipo_Motivo_Movimento.GotFocus

        If ibln_control_search = True Then
            sender.SelectAll()
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If 'Controle de texto.

    End Sub

    ''' <summary>
    ''' Integer_Only filters each typed character in these id boxes.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id_Pat.KeyPress, Txt_Id_Laudo_Almox.KeyPress, Txt_Sequencia_Os.KeyPress, Txt_Id_Saida_Almox.KeyPress, Txt_Id_Eq_Regulador.KeyPress, Txt_Id_Tipo_Motivo_Movimento.KeyPress

        Integer_Only(e.KeyChar)

    End Sub

#End Region

End Class
