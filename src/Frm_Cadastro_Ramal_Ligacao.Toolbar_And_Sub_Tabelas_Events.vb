' Routes the form's keyboard shortcuts, toolbar clicks and sub-table button events to shared
' helper routines. Shortcuts never act on their own: they call PerformClick on the matching
' toolbar button, so keyboard and mouse follow the same Click handler. The field
' ibln_control_search is shared with the LostFocus handler. KeyDown clears it while it dispatches
' and sets it again afterwards, and sub-table lookups on focus loss run only while it is True.
' Saving runs a fixed chain of validations before Mod_Query.Save, then acts on its result code.
' The sub-table handlers work out the related text box and search criterion from the name of the
' clicked control.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.MyComp
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Component
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Sup
Imports Falcon_Sys.Clas_Variaveis_Sistema
Imports Falcon_Rel
Imports ADODB
Partial Public Class Frm_Cadastro_Ramal_Ligacao
    Inherits System.Windows.Forms.Form

#Region "Botões de Controles"
    ''' <summary>
    ''' Programando as Teclas de Atalhos do Formulário
    ''' </summary>
    Private Sub Frm_Cadastro_Ramal_Ligacao_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl combinations act only when the target toolbar button is both enabled and visible,
        ' so a shortcut can never do what the toolbar currently forbids.
        If e.Control Then
            ' While a shortcut runs, the flag is False, so focus changes caused by PerformClick do
            ' not start a sub-table search in Txt_Id_Sub_Tabelas_LostFocus. It is set to True
            ' again once the Select ends.
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    ' Ctrl+A and Ctrl+B only swallow the keystroke, so the focused control never
                    ' receives it, and nothing else happens.
                    e.SuppressKeyPress = True

                Case Keys.N
                    e.SuppressKeyPress = True
                    ' PerformClick raises the button's Click event, so Ctrl+N runs exactly the
                    ' same code as a mouse click on New.
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                Case Keys.B
                    e.SuppressKeyPress = True

                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If

                ' Ctrl+F behaves like Escape. When the Close button is disabled, it falls back to
                ' New if that is available; otherwise it closes the form.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' These Ctrl cases are empty and do not set SuppressKeyPress, so the key still
                ' reaches the focused control.
                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select
            ' Restored after every Ctrl combination, including keys with no matching case, so
            ' later focus changes can search sub-tables again.
            ibln_control_search = True
        Else
            ' Function keys, Escape and Enter are handled only without Alt or Shift. Modified
            ' presses are left entirely to the controls.
            If e.Alt = False AndAlso e.Shift = False Then
                ibln_control_search = False
                Select Case e.KeyCode
                    ' F2 maps to New, F3 to Localizar, F6 to Salvar, F7 to Imprimir and F8 to
                    ' Excluir, each with the same enabled-and-visible guard as the Ctrl shortcuts.
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If

                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                    Case Keys.F4

                    ' F5 is swallowed with no action. F4, F9 and F10 have empty cases and pass
                    ' through.
                    Case Keys.F5
                        e.SuppressKeyPress = True

                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If

                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If

                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If

                    Case Keys.F9

                    Case Keys.F10

                    Case Keys.F11
                        e.SuppressKeyPress = True
                        If Btn_No_Fonte.Enabled AndAlso Btn_No_Fonte.Visible Then
                            ' F11 and F12 call Execute_Capture with the button itself instead of
                            ' PerformClick, still guarded by the button being enabled and visible.
                            Execute_Capture(Btn_No_Fonte)
                        End If

                    Case Keys.F12
                        e.SuppressKeyPress = True
                        If Btn_No_Carga.Enabled AndAlso Btn_No_Carga.Visible Then
                            Execute_Capture(Btn_No_Carga)
                        End If

                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        ' When Close is disabled, Escape triggers New if possible instead of
                        ' closing the form.
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    Case Keys.Enter
                        ' Set to True before moving focus, so the LostFocus of the control being
                        ' left does run its sub-table lookup. Enter therefore both confirms a
                        ' typed id and advances.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        ' Moves forward to the next tab-stop control, including nested containers;
                        ' the last argument is False, so focus does not wrap around from the last
                        ' control.
                        Me.SelectNextControl(ActiveControl, True, True, True, False)

                End Select
                ' Restored for every unmodified key, so the flag is True again once any handled
                ' key has finished.
                ibln_control_search = True
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The toolbar state is updated first. The comparison below reads the caption as it stands
        ' after this call, so whatever caption it leaves decides the branch.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The caption is lowercased with "&" removed, so "&Novo" compares as "novo". When it
        ' differs from CO_Rule_New, the form enters new-record mode, loads defaults and focuses
        ' the first data field. Otherwise focus goes to Txt_Id.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            ' Marks new-record mode. It is cleared only after a save that returns 1.
            ibln_ctrl_new = True
            Initialize_Value_Default()
            If Txt_Id_Tipo_Fase_Conexao.Enabled Then
                Txt_Id_Tipo_Fase_Conexao.Focus()
            End If
        Else
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim ln_New_Registration As Boolean = True
        Dim ln_Add_Notification As Integer = -1
        ' Any non-numeric id becomes 0, so "" gives 0 and "15" gives 15. This value is captured
        ' before saving and reused for reactivation.
        Dim ll_Id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        ' Validations run in a fixed order. The first failure shows its own message, and nothing
        ' after it runs, including the save.
        If Not IsValid_Region_Notable_Point(Txt_Id_Regiao, Txt_Id_Ponto_Notavel_1) Then
            MessageBox.Show(Message_Region_Notable_Point, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not IsValid_Type_Connection_Phase_Secondary_Transformer(Txt_Sg_Tipo_Fase_Conexao, Txt_Id_Un_Transformador) Then
            MessageBox.Show(Message_Type_Connection_Phase_Secondary, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not IsValid_Type_Connection_Phase_Secondary_Line_Secondary(Txt_Sg_Tipo_Fase_Conexao, Txt_Id_Ponto_Notavel_1, Txt_Id_Un_Transformador) Then
            MessageBox.Show(Message_Type_Connection_Phase_Secondary_Line_Secondary, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not IsValid_Transformer_Feeder(Txt_Id_Un_Transformador, Txt_Id_Alimentador) Then
            MessageBox.Show(Message_Transformer_Feeder, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not IsValid_Feeder_Substation(Txt_Id_Alimentador, Txt_Id_Subestacao) Then
            MessageBox.Show(Message_Feeder_Substation, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf CDbl(IIf(IsNumeric(Txt_Vl_Comprimento.Text), Txt_Vl_Comprimento.Text, 0)) = 0 Then
            MessageBox.Show("O comprimento não foi informado!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' When this check returns True, it is only a warning. The user is asked to confirm,
            ' with No as the default button. Without the warning, ln_New_Registration stays True
            ' and the save goes ahead.
            If IsValid_Information_Distance_Total_Length(CDbl(IIf(IsNumeric(Txt_Distancia.Text), Txt_Distancia.Text, 0)), CDbl(IIf(IsNumeric(Txt_Vl_Total_Comprimento.Text), Txt_Vl_Total_Comprimento.Text, 0))) Then
                ln_New_Registration = (MessageBox.Show("Atenção!" & vbCrLf & Message_Information_Distance_Total_Length & vbCrLf & _
                                     "Deseja continuar?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes)
            End If
            If ln_New_Registration Then
                ' Only result codes 1, 2 and -1 are handled below; any other value leaves the form
                ' unchanged.
                ln_Add_Notification = Mod_Query.Save(Me, istr_Table_Name, ll_Id, False)
                If ln_Add_Notification = 1 Then
                    ' When the form was opened by a consumer-unit form or a connection-branch
                    ' movement form, the saved id is written into the owner's
                    ' Txt_Id_Ramal_Ligacao. The owner's sub-table search method is then invoked by
                    ' name through CallByName, with the id and the table name. The owner is
                    ' recognised by comparing its Name with the type name.
                    If Not Me.Owner Is Nothing Then
                        ' Reads Txt_Id again instead of ll_Id, so the owner receives whatever
                        ' value the box holds after Save, which was given the form itself. A zero
                        ' or non-numeric id notifies nobody.
                        If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) > 0 Then
                            If Me.Owner.Name = GetType(Frm_Cadastro_Un_Consumidor).Name Then
                                Set_Value_Field_Id(Me.Owner, "Txt_Id_Ramal_Ligacao", CDbl(Txt_Id.Text))

                                CallByName(Me.Owner, CO_Method_Search_Default_Sub_Tables, CallType.Method, CDbl(Txt_Id.Text), istr_Table_Name)

                            ElseIf Me.Owner.Name = GetType(Frm_Movimento_Ramal_Ligacao_Dmv).Name Then
                                Set_Value_Field_Id(Me.Owner, "Txt_Id_Ramal_Ligacao", CDbl(Txt_Id.Text))

                                CallByName(Me.Owner, CO_Method_Search_Default_Sub_Tables, CallType.Method, CDbl(Txt_Id.Text), istr_Table_Name)

                            End If
                        End If
                    End If
                    ' After a successful save, the form leaves new-record mode and locks the
                    ' installation and immobilization dates.
                    ibln_ctrl_new = False
                    Dtp_Dt_Instalacao.Enabled = False
                    Dtp_Dt_Imobilizacao.Enabled = False

                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                    ' When opened from either of those two owner forms, the form closes itself
                    ' after a successful save, returning control to the caller.
                    If Me.Owner IsNot Nothing Then
                        If Me.Owner.Name = GetType(Frm_Cadastro_Un_Consumidor).Name Then
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                        ElseIf Me.Owner.Name = GetType(Frm_Movimento_Ramal_Ligacao_Dmv).Name Then
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                        End If
                    End If

                ElseIf ln_Add_Notification = 2 Then
                    ' Code 2 means the record is deactivated. Reactivation is offered with No as
                    ' the default, and the toolbar is refreshed only if Save_Reactivate returns
                    ' True.
                    If MessageBox.Show("Este registro está desativado." & vbCrLf & _
                                       "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                        If Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, ll_Id, "") Then
                            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                        End If
                    End If

                ElseIf ln_Add_Notification = -1 Then
                    ' On -1, which is also the initial value of the variable, a locked id box is
                    ' reset to "0".
                    If Txt_Id.Enabled = False Then
                        Txt_Id.Text = "0"
                    End If

                End If
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric id is sent as 0. The toolbar is updated only when Exclude returns True.
        If Mod_Query.Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "") Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
        Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
        Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves the search button and the four navigation buttons. It dispatches by
        ' checking whether the lowercased control name contains each CO_Btn_Manager constant, and
        ' the first match wins. Previous falls back to id 1 when Txt_Id is not numeric, while Next
        ' falls back to 0. First and Last always pass 0.
        Dim ls_Name As String = sender.Name.ToString.ToLower

        If ls_Name.Contains(CO_Btn_Manager_Search) Then
            'Pesquisar dinâmico na tabela
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)

        ElseIf ls_Name.Contains(CO_Btn_Manager_Next) Then
            'Navegar para o próximo registro da tabela
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)

        ElseIf ls_Name.Contains(CO_Btn_Manager_Previous) Then
            'Navegar para o registro anterior da tabela
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)

        ElseIf ls_Name.Contains(CO_Btn_Manager_First) Then
            'Navegar para o primeiro registro da tabela
            Localizar(0, CO_Navigate_First)

        ElseIf ls_Name.Contains(CO_Btn_Manager_Last) Then
            'Navegar para o ultimo registro da tabela
            Localizar(0, CO_Navigate_Last)

        End If

        ls_Name = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the register listing for this table through the Integracao.BD_Falcon connection.
        Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_Table_Name)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Atualizar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Atualizar.Click
        ' Refresh needs a positive numeric id, and it reloads the same record with
        ' CO_Navigate_Broad. Otherwise the user is told that no connection branch is loaded.
        If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) > 0 Then
            Localizar(CDbl(Txt_Id.Text), CO_Navigate_Broad)
        Else
            MessageBox.Show("Você precisa ter um ramal de ligação informada!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text))
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Un_Consumidor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Un_Consumidor.Click
        Dim lstr_Frm_Name As Call_Forms = New Call_Forms
        Dim ldbl_Id As Double = 0

        ' Opens the consumer-unit form for the selected grid row. An empty grid, no selection, or
        ' an "id" cell that is non-numeric or zero opens nothing.
        With Dwg_Vw_UnC_Rl
            If .Rows.Count > 0 Then
                If .SelectedRows.Count > 0 Then
                    ldbl_Id = CDbl(IIf(IsNumeric(.SelectedRows(0).Cells("id").Value.ToString), .SelectedRows(0).Cells("id").Value.ToString, 0))
                    If ldbl_Id > 0 Then
                        lstr_Frm_Name.Id = ldbl_Id
                        ' Backticks are stripped from the column constant and then added back
                        ' around it, so it is quoted exactly once. With Txt_Id "15", the criterion
                        ' reads `<column>` = 15.
                        lstr_Frm_Name.Criterion_Owner = "`" & CO_Column_Id_Ramal_Ligacao.Replace("`", "") & "` = " & Txt_Id.Text
                        Call_Form(Me, sender, lstr_Frm_Name)
                    End If
                End If
            End If
        End With
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar shows the audit trail of the current record, using id 0
        ' when Txt_Id is not numeric.
        Mod_Head.Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)))
    End Sub
#End Region

#Region "Botões de Sub-Tabelas"
    ''' <summary>
    ''' Pesquisar as essenciais tabelas auxiliares da tabela principal
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
        Btn_Localiza_Alimentador.Click, Btn_Localiza_Subestacao.Click, Btn_Localiza_Regiao.Click, Btn_Localiza_Tipo_Instalacao.Click, Btn_Localiza_Situacao_Ramal_Ligacao.Click, Btn_Localiza_Tipo_Fases_Polos.Click, _
        Btn_Localiza_Conjunto_Eletrico.Click, Btn_Localiza_Tipo_Fase_Conexao.Click, Btn_Localiza_Un_Transformador.Click, Btn_Localiza_Segmento_Condutor.Click, Btn_Localiza_Proprietario.Click
        ' The clicked button is used both to pick the sub-table search and to build the
        ' restricting criterion for it.
        Search_Sub_Table_Click(Me, sender, Get_Criterion_Ramal_Ligacao_Search_Sub_Tables(Me, sender))
    End Sub
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
        Btn_Cadastro_Alimentador.Click, Btn_Cadastro_Subestacao.Click, Btn_Cadastro_Regiao.Click, Btn_Cadastro_Tipo_Instalacao.Click, Btn_Cadastro_Situacao_Ramal_Ligacao.Click, Btn_Cadastro_Tipo_Fases_Polos.Click, _
        Btn_Cadastro_Conjunto_Eletrico.Click, Btn_Cadastro_Tipo_Fase_Conexao.Click, Btn_Cadastro_Un_Transformador.Click, Btn_Cadastro_Segmento_Condutor.Click, Btn_Cadastro_Proprietario.Click
        Dim lstr_Frm_Name As Call_Forms = New Call_Forms
        Dim ltbx_Id As TextBox = Nothing
        ' The matching id box is found by replacing the CO_Button_Registration part of the button
        ' name with CO_TextBox_Id. The search is recursive, so boxes inside nested containers are
        ' found too.
        Dim lctrl_Array_Id As Control() = Me.Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)

        ' If several controls match, the last TextBox found is the one used.
        For Each p_ctrl_Id As Control In lctrl_Array_Id
            Dim p_tbx_Id As TextBox = p_ctrl_Id
            If TypeOf p_tbx_Id Is TextBox Then
                ltbx_Id = p_tbx_Id
            End If
        Next

        ' A non-numeric id in that box is sent to the called form as 0.
        lstr_Frm_Name.Id = CDbl(IIf(IsNumeric(ltbx_Id.Text), ltbx_Id.Text, 0))
        lstr_Frm_Name.Criterion_Owner = Get_Criterion_Ramal_Ligacao_Search_Sub_Tables(Me, sender)
        Call_Form(Me, sender, lstr_Frm_Name)
    End Sub
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
        Btn_Reg_Pri_Alimentador.Click, Btn_Reg_Ant_Alimentador.Click, Btn_Reg_Prox_Alimentador.Click, Btn_Reg_Ult_Alimentador.Click, _
        Btn_Reg_Pri_Subestacao.Click, Btn_Reg_Ant_Subestacao.Click, Btn_Reg_Prox_Subestacao.Click, Btn_Reg_Ult_Subestacao.Click, _
        Btn_Reg_Pri_Regiao.Click, Btn_Reg_Ant_Regiao.Click, Btn_Reg_Prox_Regiao.Click, Btn_Reg_Ult_Regiao.Click, _
        Btn_Reg_Pri_Tipo_Instalacao.Click, Btn_Reg_Ant_Tipo_Instalacao.Click, Btn_Reg_Prox_Tipo_Instalacao.Click, Btn_Reg_Ult_Tipo_Instalacao.Click, _
        Btn_Reg_Pri_Situacao_Ramal_Ligacao.Click, Btn_Reg_Ant_Situacao_Ramal_Ligacao.Click, Btn_Reg_Prox_Situacao_Ramal_Ligacao.Click, Btn_Reg_Ult_Situacao_Ramal_Ligacao.Click, _
        Btn_Reg_Pri_Tipo_Fases_Polos.Click, Btn_Reg_Ant_Tipo_Fases_Polos.Click, Btn_Reg_Prox_Tipo_Fases_Polos.Click, Btn_Reg_Ult_Tipo_Fases_Polos.Click, _
        Btn_Reg_Pri_Conjunto_Eletrico.Click, Btn_Reg_Ant_Conjunto_Eletrico.Click, Btn_Reg_Prox_Conjunto_Eletrico.Click, Btn_Reg_Ult_Conjunto_Eletrico.Click, _
        Btn_Reg_Pri_Tipo_Fase_Conexao.Click, Btn_Reg_Ant_Tipo_Fase_Conexao.Click, Btn_Reg_Prox_Tipo_Fase_Conexao.Click, Btn_Reg_Ult_Tipo_Fase_Conexao.Click, _
        Btn_Reg_Pri_Un_Transformador.Click, Btn_Reg_Ant_Un_Transformador.Click, Btn_Reg_Prox_Un_Transformador.Click, Btn_Reg_Ult_Un_Transformador.Click, _
        Btn_Reg_Pri_Segmento_Condutor.Click, Btn_Reg_Ant_Segmento_Condutor.Click, Btn_Reg_Prox_Segmento_Condutor.Click, Btn_Reg_Ult_Segmento_Condutor.Click, _
        Btn_Reg_Pri_Proprietario.Click, Btn_Reg_Ant_Proprietario.Click, Btn_Reg_Prox_Proprietario.Click, Btn_Reg_Ult_Proprietario.Click
        ' The sub-table fields are located from the navigation button's name. The id box name is
        ' built as CO_TextBox_Id, then "_", then the normalised table name.
        Dim l_ctrl_Fields_Sub_Tables As Control() = Get_Control_Fields_Sub_Tables(Me, CStr(sender.name), , , , , , , CO_TextBox_Id & "_" & Normalize_Table_Name_Special(CStr(sender.Name)))
        Dim i_Frm_Referencia As Form = Nothing
        Dim ls_Where As String = Get_Criterion_Ramal_Ligacao_Search_Sub_Tables(Me, sender)

        ' No reference form is passed, so i_Frm_Referencia remains Nothing.
        Navigate_Sub_Tables(sender, l_ctrl_Fields_Sub_Tables, ls_Where, , i_Frm_Referencia)

        ' After navigating the conductor segment sub-table, its dependent data is reloaded, so the
        ' related fields match the newly shown segment.
        If Normalize_Table_Name_Special(sender.Name.ToString) = CO_Table_Segmento_Condutor Then
            Localizar_Dados_Segmento_Condutor()
        End If
    End Sub
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles _
        Txt_Id_Alimentador.LostFocus, Txt_Id_Subestacao.LostFocus, Txt_Id_Regiao.LostFocus, Txt_Id_Tipo_Instalacao.LostFocus, Txt_Id_Situacao_Ramal_Ligacao.LostFocus, Txt_Id_Tipo_Fases_Polos.LostFocus, _
        Txt_Id_Conjunto_Eletrico.LostFocus, Txt_Id_Tipo_Fase_Conexao.LostFocus, Txt_Id_Un_Transformador.LostFocus, Txt_Id_Segmento_Condutor.LostFocus, Txt_Id_Proprietario.LostFocus, Txt_Id_Ponto_Notavel_1.LostFocus, _
        Txt_Id_Ponto_Notavel_2.LostFocus, Txt_Id_Condutor_Bitola_Fase_1.LostFocus, Txt_Id_Condutor_Bitola_Fase_2.LostFocus, Txt_Id_Condutor_Bitola_Fase_3.LostFocus, Txt_Id_Condutor_Bitola_Neutro.LostFocus, _
        Txt_Id_Condutor_Isolacao_Fase_1.LostFocus, Txt_Id_Condutor_Isolacao_Fase_2.LostFocus, Txt_Id_Condutor_Isolacao_Fase_3.LostFocus, Txt_Id_Condutor_Isolacao_Neutro.LostFocus, _
        Txt_Id_Condutor_Material_Fase_1.LostFocus, Txt_Id_Condutor_Material_Fase_2.LostFocus, Txt_Id_Condutor_Material_Fase_3.LostFocus, Txt_Id_Condutor_Material_Neutro.LostFocus, _
        Txt_Id_Distribuidora.LostFocus

        ' Skipped while KeyDown is dispatching a shortcut, which clears ibln_control_search.
        If ibln_control_search Then
            ' Only positive numeric ids trigger a lookup; an empty box, text or 0 is ignored.
            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                ' No lookup runs when the typed id equals idbl_Ctrl_Ids.
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.Text) Then
                    ' The fields of the sub-table tied to the text box are located from its name
                    ' and filled using the same criterion builder as the search buttons.
                    Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, CStr(sender.name), True, , , , False), Get_Criterion_Ramal_Ligacao_Search_Sub_Tables(Me, sender))

                    'Ao fazer a verificação abaixo, estou forçando o preenchimento das variáveis de tensão (a serem analizadas ao inserir novo Ponto Notável
                    If Normalize_Table_Name(sender.Name.Replace("`", "")).ToLower.Contains(CO_Table_Segmento_Condutor.Replace("`", "").ToLower) Then
                        Localizar_Dados_Segmento_Condutor()
                    End If
                End If
            End If
        End If
    End Sub
#End Region

End Class
