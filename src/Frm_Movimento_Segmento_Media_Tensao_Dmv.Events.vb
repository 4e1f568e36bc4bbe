Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

'// Eventos dos botões e caixas da movimentação de segmento de média tensão (como na de baixa tensão).
Partial Public Class Frm_Movimento_Segmento_Media_Tensao_Dmv

#Region "Botões Localizar e Cadastros"

    Public Sub Btn_Localiza_Segmento_Media_Tensao_New_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Segmento_Media_Tensao_New.Click
        '// O critério do segmento novo depende do tipo do movimento.
        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0)) > 0 Then
            ' The last three characters of the button name are kept in istr_aux_search, so a name
            ' ending in "_New" stores "New" for the search that follows.
            istr_aux_search = sender.Name.Substring(sender.Name.Length - 3, 3)
            ' The target name is the button name without "_New". CLng runs only after the check
            ' above has found a positive numeric type.
            Search_Sub_Table_Click(Me, sender, Get_Criterion_Segment_Medium_Voltage_Situation_Dmv(CLng(Txt_Id_Tipo_Pnt_Movimento.Text)), Integracao.BD_Falcon, sender.Name.ToString.Replace("_New", ""), False)
        Else
            ' This message shows for empty, non-numeric, zero or negative type text, because all
            ' of these evaluate to 0 or less.
            MessageBox.Show("O tipo do movimento não foi selecionado!" & vbCrLf & "Favor verifique.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Tipo_Pnt_Movimento.Click, Btn_Localiza_Tipo_Pnt_Causas.Click,
        Btn_Localiza_Pat.Click, Btn_Localiza_Tipo_Motivo_Movimento.Click, Btn_Localiza_Tipo_Pnt_Mov_Clas.Click
        ' istr_aux_search is cleared so a "New" or "Old" suffix left by a segment search does not
        ' stay set while these tables are searched.
        istr_aux_search = String.Empty
        '// O patrimônio é filtrado pelos tipos permitidos ao tipo do movimento.
        If Normalize_Table_Name(sender.Name.ToString).ToLower = CO_Table_Pat Then
            ' The patrimony criterion is nested. The movement type, taken as 0 when it is not
            ' numeric, yields the allowed patrimony types, and those yield the allowed
            ' patrimonies.
            Search_Sub_Table_Click(Me, sender, Get_Criterion_Id_Patrimony_In_Id_Type_Patrimony(Get_Criterion_Id_Type_Patrimony_In_Type_Pnt_Moviment(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0))))
        Else
            ' The other four tables are searched with no extra criterion.
            Search_Sub_Table_Click(Me, sender)
        End If
    End Sub

    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ult_Tipo_Pnt_Movimento.Click, Btn_Reg_Pri_Tipo_Pnt_Movimento.Click,
        Btn_Reg_Prox_Tipo_Pnt_Movimento.Click, Btn_Reg_Ant_Tipo_Pnt_Movimento.Click, Btn_Reg_Ult_Tipo_Pnt_Causas.Click, Btn_Reg_Pri_Tipo_Pnt_Causas.Click,
        Btn_Reg_Prox_Tipo_Pnt_Causas.Click, Btn_Reg_Ant_Tipo_Pnt_Causas.Click, Btn_Reg_Ult_Tipo_Motivo_Movimento.Click, Btn_Reg_Pri_Tipo_Motivo_Movimento.Click,
        Btn_Reg_Prox_Tipo_Motivo_Movimento.Click, Btn_Reg_Ant_Tipo_Motivo_Movimento.Click, Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Click, Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Click,
        Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Click, Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Click
        ' The fields of the block are found from the button name, so one handler serves the first,
        ' previous, next and last buttons of four blocks.
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.name), "", "", Nothing)
        ' Runs after every navigation, whichever block was moved.
        Set_Text_Report()
    End Sub

    Public Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Segmento_Media_Tensao_New.Click, Btn_Cadastro_Tipo_Pnt_Movimento.Click,
        Btn_Cadastro_Tipo_Pnt_Causas.Click, Btn_Cadastro_Pat.Click, Btn_Cadastro_Tipo_Motivo_Movimento.Click, Btn_Cadastro_Tipo_Pnt_Mov_Clas.Click
        Dim lcls_parameters_forms As New Falcon_Dic.Clas_Forms.Call_Forms
        ' The id box is found by swapping the button prefix for the text box prefix and searching
        ' nested controls. It is Nothing if no control has that name.
        Dim ltxt_id As Control = Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True).FirstOrDefault

        ' When the box is missing, ?. yields Nothing, IsNumeric fails, and the id sent is 0.
        lcls_parameters_forms.Id = IIf(IsNumeric(ltxt_id?.Text), ltxt_id?.Text, 0)
        '// O cadastro do segmento novo recebe o projeto, o patrimônio e a data de instalação.
        If sender.Name.ToString.EndsWith("_New") Then
            ' Only the "_New" segment button copies the project, patrimony and item type from the
            ' form's own parameters.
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
            ' The old segment id is passed only under the replace rule.
            If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Pnt_Replace Then
                lcls_parameters_forms.Rule_Mov = icls_Parameters_Forms.Rule_Mov
                lcls_parameters_forms.Id_Old = IIf(IsNumeric(Txt_Id_Segmento_Media_Tensao_Old.Text), Txt_Id_Segmento_Media_Tensao_Old.Text, 0)
                ' Rows.Count > 1 is the condition here. When it holds, the first removal row's
                ' segment id overrides the id typed in the old segment box.
                If Dwg_Segmento_Media_Tensao_Retirar.Rows.Count > 1 Then lcls_parameters_forms.Id_Old = Dwg_Segmento_Media_Tensao_Retirar.Rows(0).Cells("id_segmento_media_tensao").Value
            End If
        End If

        Call_Form(Me, sender, lcls_parameters_forms)
    End Sub

    Private Sub Btn_Localiza_Outro_Laudo_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Outro_Laudo.Click
        ' The button passes True, while the report box's LostFocus handler passes False.
        Search_Report_Warehouse(True)
    End Sub

    Private Sub Btn_Localiza_Outra_Saida_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Outra_Saida.Click
        ' As with reports, the button passes True and the LostFocus handler passes False.
        Search_Requisition_Warehouse(True)
    End Sub

#End Region

#Region "Caixas de Texto de Pesquisa"

    Private Sub Txt_Id_Segmento_Media_Tensao_Old_New_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Segmento_Media_Tensao_Old.LostFocus, Txt_Id_Segmento_Media_Tensao_New.LostFocus
        If ibln_control_search AndAlso Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 AndAlso idbl_ctrl_ids <> Convert.ToDouble(sender.Text) Then
            ' The suffix is "Old" or "New", depending on which segment box lost focus.
            istr_aux_search = sender.Name.Substring(sender.Name.Length - 3, 3)
            Localizar_Sub_Tabelas(sender.Text, Normalize_Table_Name(sender.Name))
        End If
    End Sub

    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Pnt_Movimento.LostFocus, Txt_Id_Tipo_Pnt_Causas.LostFocus,
        Txt_Id_Pat.LostFocus, Txt_Id_Tipo_Motivo_Movimento.LostFocus, Txt_Id_Tipo_Pnt_Mov_Clas.LostFocus
        If ibln_control_search Then
            istr_aux_search = String.Empty
            ' Unlike the segment boxes, these boxes also must be editable and enabled before a
            ' search runs.
            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 AndAlso idbl_ctrl_ids <> Convert.ToDouble(sender.Text) AndAlso
               Not sender.ReadOnly AndAlso sender.Enabled Then
                Localizar_Sub_Tabelas(sender.Text, Normalize_Table_Name(sender.Name))
            End If
        End If
    End Sub

    '// F3 abre a pesquisa e F2 o cadastro do bloco da caixa (o segmento pelo seu próprio botão).
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Segmento_Media_Tensao_Old.KeyDown, Txt_Id_Segmento_Media_Tensao_New.KeyDown,
        Txt_Id_Pat.KeyDown, Txt_Id_Tipo_Pnt_Causas.KeyDown, Txt_Id_Tipo_Pnt_Movimento.KeyDown, Txt_Id_Tipo_Pnt_Mov_Clas.KeyDown, Txt_Id_Tipo_Motivo_Movimento.KeyDown
        ' Only F2 and F3 act, and only on editable, enabled boxes. Every other key types normally.
        If sender.ReadOnly OrElse Not sender.Enabled OrElse (e.KeyCode <> Keys.F3 AndAlso e.KeyCode <> Keys.F2) Then Exit Sub
        ' Keeps the function key from reaching the text box.
        e.SuppressKeyPress = True
        ' The button name is built from the box name by putting the search prefix (F3) or the
        ' registration prefix (F2) in place of the id box prefix.
        Dim lbot_button As Control = Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, If(e.KeyCode = Keys.F3, CO_Button_Search, CO_Button_Registration)), True).FirstOrDefault
        ' Without a matching button the key does nothing.
        If lbot_button Is Nothing Then Exit Sub
        If e.KeyCode = Keys.F2 Then
            Btn_Cadastro_Sub_Tabelas_Click(lbot_button, e)
        ElseIf sender Is Txt_Id_Segmento_Media_Tensao_Old OrElse sender Is Txt_Id_Segmento_Media_Tensao_New Then
            ' The segment boxes call their button's own Click method by name through late binding.
            ' CallByName raises an error if no public method with that exact name exists.
            CallByName(Me, lbot_button.Name & "_Click", CallType.Method, lbot_button, e)
        Else
            ' The other boxes share the common search handler, which applies the patrimony filter
            ' when needed.
            Btn_Localiza_Sub_Tabelas_Click(lbot_button, e)
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id_Segmento_Media_Tensao_Old.GotFocus, Txt_Id_Segmento_Media_Tensao_New.GotFocus, Txt_Sequencia_Os.GotFocus,
        Txt_Id_Tipo_Motivo_Movimento.GotFocus, Txt_Id_Tipo_Pnt_Movimento.GotFocus, Txt_Id_Tipo_Pnt_Causas.GotFocus, Txt_Id_Pat.GotFocus, Txt_Id_Tipo_Pnt_Mov_Clas.GotFocus,
        Txt_Id_Saida_Almox.GotFocus, Txt_Id_Laudo_Almox.GotFocus
        ' The value is recorded only while searching is enabled and the box is editable. The
        ' LostFocus handlers compare against it.
        If ibln_control_search AndAlso Not sender.ReadOnly AndAlso sender.Enabled Then
            sender.SelectAll()
            idbl_ctrl_ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id_Segmento_Media_Tensao_Old.KeyPress, Txt_Id_Segmento_Media_Tensao_New.KeyPress, Txt_Sequencia_Os.KeyPress,
        Txt_Id_Tipo_Motivo_Movimento.KeyPress, Txt_Id_Tipo_Pnt_Movimento.KeyPress, Txt_Id_Tipo_Pnt_Causas.KeyPress, Txt_Id_Pat.KeyPress, Txt_Id_Tipo_Pnt_Mov_Clas.KeyPress,
        Txt_Id_Saida_Almox.KeyPress, Txt_Id_Laudo_Almox.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    '// A causa ou o motivo marcados como "desativa" marcam a desativação.
    Private Sub Txt_Id_Desativa_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Pnt_Causas.TextChanged, Txt_Id_Tipo_Motivo_Movimento.TextChanged
        ' The check runs only while Chk_Desativa is unchecked, so this handler can set the box but
        ' never clears it.
        If ibln_control_search AndAlso IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 AndAlso Not Chk_Desativa.Checked Then
            ' The filter is built as "`id` = " followed by the box text, which the numeric check
            ' above has already tested.
            Chk_Desativa.Checked = Get_Value_Field_Table("`desativa`", If(sender Is Txt_Id_Tipo_Pnt_Causas, CO_Table_Tipo_Pnt_Causas, CO_Table_Tipo_Motivo_Movimento), "`id` = " & sender.Text, False, Integracao.BD_Falcon, False, False)
        End If
    End Sub

    Private Sub Txt_Sequencia_Os_LostFocus(sender As Object, e As EventArgs) Handles Txt_Sequencia_Os.LostFocus
        If ibln_control_search AndAlso IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then Search_Service_Order_Commercial(sender.Text, 0, 0)
    End Sub

    Private Sub Txt_Id_Laudo_Almox_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Laudo_Almox.LostFocus
        ' Read-only boxes never start a report search on leaving focus.
        If ibln_control_search AndAlso Not sender.ReadOnly AndAlso IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then Search_Report_Warehouse(False)
    End Sub

    Private Sub Txt_Id_Saida_Almox_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Saida_Almox.LostFocus
        ' The same read-only and positive-id rules apply to the issue box.
        If ibln_control_search AndAlso Not sender.ReadOnly AndAlso IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then Search_Requisition_Warehouse(False)
    End Sub

    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(sender As Object, e As EventArgs) Handles Dtp_Dt_Retirada.ValueChanged, Dtp_Dt_Instalacao.ValueChanged
        ' Sends a Right arrow key after each value change while searching is enabled. In a date
        ' picker this moves to the next date part.
        If ibln_control_search Then SendKeys.Send("{Right}")
    End Sub

    '// A primeira data escolhida (ano antes de 1951 = não informada) vale como data do movimento e da OS.
    Private Sub Dtp_Dt_TextChanged(sender As Object, e As EventArgs) Handles Dtp_Dt_Retirada.TextChanged, Dtp_Dt_Instalacao.TextChanged
        ' Each field is filled only while its year is before 1951. The first change sets it, and
        ' later changes find a later year and leave it as it is.
        If idte_moviment.Year < 1951 Then idte_moviment = sender.Value
        ' The OS conclusion date follows the same one-time rule, independently of the movement
        ' date.
        If idte_os_conclusion.Year < 1951 Then idte_os_conclusion = sender.Value
    End Sub

#End Region

End Class
