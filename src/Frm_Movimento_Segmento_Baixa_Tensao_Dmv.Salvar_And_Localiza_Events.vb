' Saves a low-voltage segment movement and drives this form's sub-table searches, lookups and
' registration calls. Saving checks the install and removal grids against the movement rule
' (replace, install or remove), requires a patrimony id and may confirm its period, then hands the
' install, removal, report and exit grids to Add_Segment_Lower_Voltage_Dmv. When the owner form is
' the project registration form, the grids are also written to the project tables and the owner
' reloads its segment list. Search, registration and text-box handlers find each other by swapping
' name fragments, and the F2/F3 keys and lost-focus events reuse that matching. The shared field
' istr_aux_search holds "Old" or "New" while a segment control is in use and is cleared for the
' other sub-tables, and ibln_control_search gates every lost-focus lookup.
Partial Public Class Frm_Movimento_Segmento_Baixa_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs its stages in order and stops at the first that fails: a confirmation of material
    ''' differences, the grid checks for the movement rule, the patrimony id, a confirmation of the
    ''' patrimony period, and finally the save itself.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        ' lbln_result gates every later stage, and once the checks below set it to False, none of
        ' them sets it back to True.
        Dim lbln_result As Boolean = True
        Dim lstr_patrimony As String = String.Empty

        Try


            ' Any text in the analysis box is taken to mean the quantities differ, so the user
            ' must accept this; answering No leaves lbln_result False and the save is skipped.
            If Txt_Analise_Requisicao.Text.Trim.Length > 0 Then

                lbln_result = (MessageBox.Show("Existe diferenças entre as quantidades dos materiais, deseja continuar mesmo assim?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes)

            End If

            ' A grid passes only with more than one row, so a count of one or zero fails. Replace
            ' needs both grids, install needs only the install grid and remove needs only the
            ' removal grid, while any other rule value skips these checks.
            If icls_Parameters_Forms.Rule_Mov = Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Eq_Replace Then

                ' For a replace the install grid is tested first, so only one warning appears even
                ' when both grids fall short.
                If Not Dwg_Segmento_Baixa_Tensao_Instalar.Rows.Count > 1 Then
                    MessageBox.Show("Para fazer a substituição do segmento de baixa tensão, é necessário que você adicione o condutor a instalar!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    lbln_result = False
                ElseIf Not Dwg_Segmento_Baixa_Tensao_Retirar.Rows.Count > 1 Then
                    MessageBox.Show("Para fazer a substituição do segmento de baixa tensão, é necessário que você adicione o condutor a retirar!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    lbln_result = False
                End If

            ElseIf icls_Parameters_Forms.Rule_Mov = Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Eq_Install Then

                If Not Dwg_Segmento_Baixa_Tensao_Instalar.Rows.Count > 1 Then
                    MessageBox.Show("Para fazer a instalação do segmento de baixa tensão, é necessário que você adicione o condutor a instalar!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    lbln_result = False
                End If

            ElseIf icls_Parameters_Forms.Rule_Mov = Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Eq_Remove Then

                If Not Dwg_Segmento_Baixa_Tensao_Retirar.Rows.Count > 1 Then
                    MessageBox.Show("Para fazer a retirada do segmento de baixa tensão, é necessário que você adicione o condutor a retirar!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    lbln_result = False
                End If

            End If

            ' When a prompt was declined or a grid check failed, the Else at the end only shows
            ' the validation tab.
            If lbln_result = True Then

                ' A non-numeric id becomes 0. A blank box or text such as "abc" fails this test
                ' and leads to the patrimony message, while "12" gives 12 and continues.
                If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then

                    ' An invalid patrimony period only asks for confirmation, and the default
                    ' button is No, so pressing Enter cancels the save.
                    If Not Valid_Patrimony() Then

                        lbln_result = (MessageBox.Show(Falcon_Dic.Mod_Business_Rules.Message_Dmv_Period_Date_Patrimony & vbCrLf & vbCrLf & "Deseja continuar mesmo assim?", Falcon_Sup.Clas_Main.Default_MessageBox_System, _
                                                      MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes)

                    End If

                    If lbln_result Then
                        ' The save's Boolean result replaces lbln_result and chooses between the
                        ' success and failure messages below.
                        lbln_result = Falcon_Dic.Mod_Query.Add_Segment_Lower_Voltage_Dmv(Dwg_Segmento_Baixa_Tensao_Instalar, Dwg_Segmento_Baixa_Tensao_Retirar, Dwg_Segmento_Baixa_Tensao_Laudo_Dmv, Dwg_Segmento_Baixa_Tensao_Saida_Dmv)
                    End If

                    ' This label counts more than one row, as the checks above do. Example: rows in both grids
                    ' give "instalação e retirada", and rows only in the removal grid give
                    ' "retirada".
                    lstr_patrimony = IIf(Dwg_Segmento_Baixa_Tensao_Instalar.Rows.Count > 1, "instalação", "")
                    lstr_patrimony = lstr_patrimony & IIf(Dwg_Segmento_Baixa_Tensao_Retirar.Rows.Count > 1, IIf(lstr_patrimony.Trim.Length > 0, " e ", "") & "retirada", "")

                    If lbln_result Then

                        ' The owner is matched by comparing its form name with Frm_Cadastro_Prj's
                        ' type name. Only on a match are the grids copied into the project tables
                        ' and the owner's reload method called with the project id converted to
                        ' Double.
                        If Not Me.Owner Is Nothing Then

                            If Me.Owner.Name = GetType(Frm_Cadastro_Prj).Name Then

                                Falcon_Dic.Mod_Query.Insert_Prj_Tables_Dwg(Dwg_Segmento_Baixa_Tensao_Instalar, Dwg_Segmento_Baixa_Tensao_Retirar, icls_Parameters_Forms)
                                ' CallByName resolves the method name at run time, so a name in
                                ' CO_Method_Call_Load_Prj_Segmento_Baixa_Tensao that the owner
                                ' does not have raises an exception, which ends in the Catch.
                                CallByName(Me.Owner, Falcon_Dic.Clas_Objetos.CO_Method_Call_Load_Prj_Segmento_Baixa_Tensao, CallType.Method, CDbl(icls_Parameters_Forms.Id_Project))

                            End If

                        End If

                        MessageBox.Show("Processo de " & lstr_patrimony & ", realizada com sucesso!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)

                        ' Closes the form by raising the close button's Click, so that button's
                        ' handler runs.
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    Else

                        ' A failed Add_Segment_Lower_Voltage_Dmv and a declined period prompt both
                        ' arrive here and leave the form open.
                        MessageBox.Show("Processo de " & lstr_patrimony & ", não foi bem sucedido!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End If

                Else

                    MessageBox.Show("Não foi selecionado o período do patrimônio!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' Switches to the main tab and selects the patrimony id box so the user can
                    ' type over it straight away.
                    Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Principal
                    Txt_Id_Pat.Focus()
                    Txt_Id_Pat.SelectAll()

                End If

            Else
                ' Reached when a prompt was declined or a grid check failed.
                Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Validacao
            End If

        Catch ex As Exception

            ' An ADODB error on the shared connection takes precedence over the .NET exception,
            ' and only the last entry in its Errors collection is shown.
            With Falcon_Sup.Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    MessageBox.Show("Erro: " & .Errors(.Errors.Count - 1).Description, Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("Erro: " & ex.Message, Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End With

        End Try

    End Sub

    ''' <summary>
    ''' Looks up the segment to remove among installed segments. The button name without "_Old" is
    ''' the table-name argument, so "Btn_Localiza_Segmento_Baixa_Tensao_Old" becomes
    ''' "Btn_Localiza_Segmento_Baixa_Tensao", and its last three characters set istr_aux_search to
    ''' "Old".
    ''' </summary>
    Public Sub Btn_Localiza_Segmento_Baixa_Tensao_Old_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Localiza_Segmento_Baixa_Tensao_Old.Click

        Dim lstr_Table_Name As String = String.Empty

        ' sender is declared as Object, so .Name is resolved by late binding at run time.
        With sender

            lstr_Table_Name = .Name.ToString.Replace("_Old", "")
            istr_aux_search = .Name.Substring(.Name.Length - 3, 3)

            Falcon_Dic.Clas_Objetos.Search_Sub_Table_Click(Me, sender, Falcon_Dic.Mod_Business_Rules.Get_Criterion_Plot_Segment_Lower_Voltage_Situation_Installed, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, lstr_Table_Name, False)

        End With

    End Sub

    ''' <summary>
    ''' Looks up the segment to install. Its criterion depends on the movement type, so a type id
    ''' above zero must be chosen first; otherwise an error is shown and no search runs.
    ''' istr_aux_search becomes "New".
    ''' </summary>
    Public Sub Btn_Localiza_Segmento_Baixa_Tensao_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Localiza_Segmento_Baixa_Tensao_New.Click

        Dim lstr_Table_Name As String = String.Empty

        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0)) > 0 Then

            With sender

                lstr_Table_Name = .Name.ToString.Replace("_New", "")
                istr_aux_search = .Name.Substring(.Name.Length - 3, 3)

                Falcon_Dic.Clas_Objetos.Search_Sub_Table_Click(Me, sender, Falcon_Dic.Mod_Business_Rules.Get_Criterion_Segment_Lower_Voltage_Situation_Dmv(Txt_Id_Tipo_Pnt_Movimento.Text), Falcon_Sup.Clas_Main.Integracao.BD_Falcon, lstr_Table_Name, False)

            End With

        Else

            MessageBox.Show("O tipo do movimento não foi selecionado!" & vbCrLf & "Favor verifique.", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If

    End Sub

    Public Sub Btn_Localiza_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Localiza_Tipo_Pnt_Movimento.Click, _
                                                                                                                   Btn_Localiza_Tipo_Pnt_Causas.Click, _
                                                                                                                   Btn_Localiza_Pat.Click, _
                                                                                                                   Btn_Localiza_Tipo_Motivo_Movimento.Click, _
                                                                                                                   Btn_Localiza_Tipo_Pnt_Mov_Clas.Click

        ' Clears the "Old"/"New" suffix that the segment handlers set before these other
        ' sub-tables are searched.
        istr_aux_search = String.Empty

        ' The patrimony search is limited to the patrimony types allowed for the selected movement
        ' type, and a non-numeric movement type id is passed as 0. Every other button uses the
        ' default search with no criterion.
        If Falcon_Sup.Mod_Head.Normalize_Table_Name(sender.Name.ToString).ToLower = Falcon_Dic.Clas_Objetos.CO_Table_Pat Then
            Falcon_Dic.Clas_Objetos.Search_Sub_Table_Click(Me, sender, Falcon_Dic.Mod_Business_Rules.Get_Criterion_Id_Patrimony_In_Id_Type_Patrimony(Falcon_Dic.Mod_Business_Rules.Get_Criterion_Id_Type_Patrimony_In_Type_Pnt_Moviment(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0))))
        Else
            Falcon_Dic.Clas_Objetos.Search_Sub_Table_Click(Me, sender)
        End If

    End Sub

    ''' <summary>
    ''' Sixteen first, previous, next and last buttons over four sub-tables share this handler.
    ''' </summary>
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Reg_Ult_Tipo_Pnt_Movimento.Click, _
                                                                                                                   Btn_Reg_Pri_Tipo_Pnt_Movimento.Click, _
                                                                                                                   Btn_Reg_Prox_Tipo_Pnt_Movimento.Click, _
                                                                                                                   Btn_Reg_Ant_Tipo_Pnt_Movimento.Click, _
                                                                                                                   Btn_Reg_Ult_Tipo_Pnt_Causas.Click, _
                                                                                                                   Btn_Reg_Pri_Tipo_Pnt_Causas.Click, _
                                                                                                                   Btn_Reg_Prox_Tipo_Pnt_Causas.Click, _
                                                                                                                   Btn_Reg_Ant_Tipo_Pnt_Causas.Click, _
                                                                                                                   Btn_Reg_Ult_Tipo_Motivo_Movimento.Click, _
                                                                                                                   Btn_Reg_Pri_Tipo_Motivo_Movimento.Click, _
                                                                                                                   Btn_Reg_Prox_Tipo_Motivo_Movimento.Click, _
                                                                                                                   Btn_Reg_Ant_Tipo_Motivo_Movimento.Click, _
                                                                                                                   Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Click, _
                                                                                                                   Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Click, _
                                                                                                                   Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Click, _
                                                                                                                   Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Click

        ' The controls tied to the clicked button are fetched by its name and cast to a Control
        ' array.
        Dim lctl_controles() As Control = CType(Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, sender.name), Control())
        Dim lstr_message As String = ""
        Dim lstr_criterion As String = ""
        Dim lfrm_calling As Form = Nothing

        ' Navigate_Sub_Tables receives the button and its controls with an empty message, an empty
        ' criterion and no calling form, and Set_Text_Report runs after it.
        Falcon_Dic.Clas_Objetos.Navigate_Sub_Tables(sender, lctl_controles, lstr_message, lstr_criterion, lfrm_calling)

        Set_Text_Report()

    End Sub

    ''' <summary>
    ''' Opens the registration form for the sub-table tied to the clicked button. The id box is
    ''' found by replacing CO_Button_Registration with CO_TextBox_Id in the button name.
    ''' </summary>
    Public Sub Btn_Cadastro_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cadastro_Segmento_Baixa_Tensao_New.Click, _
                                                                                                                   Btn_Cadastro_Tipo_Pnt_Movimento.Click, _
                                                                                                                   Btn_Cadastro_Tipo_Pnt_Causas.Click, _
                                                                                                                   Btn_Cadastro_Pat.Click, _
                                                                                                                   Btn_Cadastro_Tipo_Motivo_Movimento.Click, _
                                                                                                                   Btn_Cadastro_Tipo_Pnt_Mov_Clas.Click

        Dim lcls_parameters_forms As New Falcon_Dic.Clas_Forms.Call_Forms
        Dim ltxt_id As TextBox = Nothing
        Dim lctl_This_Control() As Control = Me.Controls.Find(sender.Name.ToString.Replace(Falcon_Dic.Clas_Objetos.CO_Button_Registration, Falcon_Dic.Clas_Objetos.CO_TextBox_Id), True)

        ' Find with True also searches nested containers, and when several controls match, the
        ' last one is used.
        For Each ltxt As TextBox In lctl_This_Control

            If TypeOf ltxt Is TextBox Then
                ltxt_id = ltxt
            End If

        Next

        ' A non-numeric id is passed as 0.
        lcls_parameters_forms.Id = IIf(IsNumeric(ltxt_id.Text), ltxt_id.Text, 0)

        ' Only the "_New" segment button adds context: project, patrimony and item-type fields and
        ' the movement date. Every other button sends just the Id.
        If sender.Name.ToString.Substring(sender.Name.ToString.Length - 4, 4) = "_New" Then

            lcls_parameters_forms.Rule_Alias = "_New"

            ' Stores "New", as the segment search handler does.
            istr_aux_search = sender.Name.Substring(sender.Name.Length - 3, 3)

            lcls_parameters_forms.Id_Project = Me.icls_Parameters_Forms.Id_Project
            lcls_parameters_forms.Sg_Project = Me.icls_Parameters_Forms.Sg_Project
            lcls_parameters_forms.Ds_Project = Me.icls_Parameters_Forms.Ds_Project
            lcls_parameters_forms.Id_Pat = Me.icls_Parameters_Forms.Id_Pat
            lcls_parameters_forms.Ds_Pat = Me.icls_Parameters_Forms.Ds_Pat
            lcls_parameters_forms.Id_Tipo_Prj_Movto_Item = Me.icls_Parameters_Forms.Id_Tipo_Prj_Movto_Item
            lcls_parameters_forms.Sg_Tipo_Prj_Movto_Item = Me.icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item
            lcls_parameters_forms.Ds_Tipo_Prj_Movto_Item = Me.icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item
            ' The movement date is taken from the install date picker, not from the form's own
            ' parameters.
            lcls_parameters_forms.Dt_Movimento = Dtp_Dt_Instalacao.Value

            ' For a replace, Id_Old identifies the segment being replaced. It is the old-segment
            ' box's value (0 when not numeric), overridden by the first row of the removal grid
            ' when that grid has more than one row.
            If Me.icls_Parameters_Forms.Rule_Mov = Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Eq_Replace Then
                lcls_parameters_forms.Rule_Mov = Me.icls_Parameters_Forms.Rule_Mov

                lcls_parameters_forms.Id_Old = IIf(IsNumeric(Txt_Id_Segmento_Baixa_Tensao_Old.Text), Txt_Id_Segmento_Baixa_Tensao_Old.Text, 0)

                If Dwg_Segmento_Baixa_Tensao_Retirar.Rows.Count > 1 Then
                    lcls_parameters_forms.Id_Old = Dwg_Segmento_Baixa_Tensao_Retirar.Rows(0).Cells("id_segmento_baixa_tensao").Value
                End If

            End If

        End If

        Call_Form(Me, sender, lcls_parameters_forms)

    End Sub

    Private Sub Btn_Localiza_Outro_Laudo_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Localiza_Outro_Laudo.Click
        Search_Report_Warehouse(True)
    End Sub

    Private Sub Btn_Localiza_Outra_Saida_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Localiza_Outra_Saida.Click
        Search_Requisition_Warehouse(True)
    End Sub

    ''' <summary>
    ''' Looks up only while ibln_control_search is set, the id is above zero and it differs from
    ''' idbl_ctrl_ids, so leaving the box with that same id starts no search. The "Old" or "New"
    ''' suffix from the box name is stored before Localizar_Sub_Tabelas receives the normalized
    ''' table name.
    ''' </summary>
    Private Sub Txt_Id_Segmento_Baixa_Tensao_Old_New_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id_Segmento_Baixa_Tensao_Old.LostFocus, _
                                                                                                                                Txt_Id_Segmento_Baixa_Tensao_New.LostFocus

        If ibln_control_search Then
            With sender
                If Convert.ToDouble(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then
                    If Not idbl_ctrl_ids = Convert.ToDouble(.Text) Then
                        istr_aux_search = .Name.Substring(.Name.Length - 3, 3)
                        Localizar_Sub_Tabelas(sender.text, Falcon_Sup.Mod_Head.Normalize_Table_Name(.Name))
                    End If
                End If
            End With
        End If

    End Sub

    ''' <summary>
    ''' The same lost-focus lookup for the other sub-tables, except that read-only or disabled boxes
    ''' are skipped.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Pnt_Movimento.LostFocus, _
                                                                                                                   Txt_Id_Tipo_Pnt_Causas.LostFocus, _
                                                                                                                   Txt_Id_Pat.LostFocus, _
                                                                                                                   Txt_Id_Tipo_Motivo_Movimento.LostFocus, _
                                                                                                                   Txt_Id_Tipo_Pnt_Mov_Clas.LostFocus

        If ibln_control_search Then

            ' Cleared whenever the search flag is set, even if no lookup follows.
            istr_aux_search = String.Empty

            With sender

                If Convert.ToDouble(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then

                    If Not idbl_ctrl_ids = Convert.ToDouble(.Text) Then

                        If Not .ReadOnly AndAlso .Enabled Then

                            Localizar_Sub_Tabelas(.Text, Falcon_Sup.Mod_Head.Normalize_Table_Name(.Name))

                        End If

                    End If

                End If

            End With

        End If

    End Sub

    ''' <summary>
    ''' F3 runs the matching search button's own handler, found by replacing CO_TextBox_Id with
    ''' CO_Button_Search and calling "&lt;button name&gt;_Click". F2 runs the shared handler named
    ''' by CO_Method_Button_Registration_Sub_Tables. Both set SuppressKeyPress so the key is not
    ''' typed into the box.
    ''' </summary>
    Private Sub Txt_Id_Segmento_Baixa_Tensao_Old_New_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id_Segmento_Baixa_Tensao_Old.KeyDown, _
                                                                                                                                          Txt_Id_Segmento_Baixa_Tensao_New.KeyDown

        Dim lbot_button As Button = Nothing

        If Not sender.ReadOnly AndAlso sender.Enabled Then

            If e.KeyCode = Keys.F3 Then 'Quando apertar o F3

                e.SuppressKeyPress = True
                Dim lctl_This_Control() As Control = Me.Controls.Find(sender.Name.ToString.Replace(Falcon_Dic.Clas_Objetos.CO_TextBox_Id, Falcon_Dic.Clas_Objetos.CO_Button_Search), True)

                For Each lbot As Button In lctl_This_Control

                    If TypeOf lbot Is Button Then
                        lbot_button = lbot
                    End If

                Next

                ' Late binding through CallByName reaches only Public members, and both Localiza
                ' segment handlers in this file are Public.
                CallByName(Me, lbot_button.Name & "_Click", CallType.Method, lbot_button, e)

            ElseIf e.KeyCode = Keys.F2 Then

                e.SuppressKeyPress = True
                Dim lctl_This_Control() As Control = Me.Controls.Find(sender.Name.ToString.Replace(Falcon_Dic.Clas_Objetos.CO_TextBox_Id, Falcon_Dic.Clas_Objetos.CO_Button_Registration), True)

                For Each lbot As Button In lctl_This_Control

                    If TypeOf lbot Is Button Then
                        lbot_button = lbot
                    End If

                Next

                CallByName(Me, Falcon_Dic.Clas_Objetos.CO_Method_Button_Registration_Sub_Tables, CallType.Method, lbot_button, e)

            End If

        End If

    End Sub

    ''' <summary>
    ''' The same F3/F2 routing for the other sub-tables, except that F3 calls the shared handler
    ''' named by CO_Method_Button_Search_Sub_Tables and each call is skipped when no matching button
    ''' is found.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id_Pat.KeyDown, _
                                                                                                                         Txt_Id_Tipo_Pnt_Causas.KeyDown, _
                                                                                                                         Txt_Id_Tipo_Pnt_Movimento.KeyDown, _
                                                                                                                         Txt_Id_Tipo_Pnt_Mov_Clas.KeyDown, _
                                                                                                                         Txt_Id_Tipo_Motivo_Movimento.KeyDown

        Dim lbot_button As Button = Nothing

        If Not sender.ReadOnly AndAlso sender.Enabled Then

            If e.KeyCode = Keys.F3 Then 'Quando apertar o F3

                e.SuppressKeyPress = True
                Dim lctl_This_Control() As Control = Me.Controls.Find(sender.Name.ToString.Replace(Falcon_Dic.Clas_Objetos.CO_TextBox_Id, Falcon_Dic.Clas_Objetos.CO_Button_Search), True)

                For Each lbot As Button In lctl_This_Control

                    If TypeOf lbot Is Button Then
                        lbot_button = lbot
                    End If

                Next

                If Not lbot_button Is Nothing Then
                    CallByName(Me, Falcon_Dic.Clas_Objetos.CO_Method_Button_Search_Sub_Tables, CallType.Method, lbot_button, e)
                End If

            ElseIf e.KeyCode = Keys.F2 Then

                e.SuppressKeyPress = True
                Dim lctl_This_Control() As Control = Me.Controls.Find(sender.Name.ToString.Replace(Falcon_Dic.Clas_Objetos.CO_TextBox_Id, Falcon_Dic.Clas_Objetos.CO_Button_Registration), True)

                For Each lbot As Button In lctl_This_Control

                    If TypeOf lbot Is Button Then
                        lbot_button = lbot
                    End If

                Next

                If Not lbot_button Is Nothing Then
                    CallByName(Me, Falcon_Dic.Clas_Objetos.CO_Method_Button_Registration_Sub_Tables, CallType.Method, lbot_button, e)
                End If

            End If

        End If

    End Sub

End Class
