Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

'// Eventos dos botões e caixas da movimentação de ponto notável (como na de segmento de baixa tensão).
Partial Public Class Frm_Movimento_Ponto_Notavel_Dmv

#Region "Botões Localizar e Cadastros"

    ''' <summary>
    ''' Shared handler for every registration button. It finds the matching id box by swapping
    ''' CO_Button_Registration for CO_TextBox_Id in the button's name, searching nested controls
    ''' too. If no such box exists, ltxt_id is Nothing, IsNumeric fails and Id becomes 0. It is
    ''' Public because the F2 key path below calls it directly.
    ''' </summary>
    Public Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Ponto_Notavel_New.Click, Btn_Cadastro_Tipo_Pnt_Movimento.Click,
        Btn_Cadastro_Tipo_Pnt_Causas.Click, Btn_Cadastro_Pat.Click, Btn_Cadastro_Tipo_Pnt_Mov_Clas.Click
        Dim lcls_parameters_forms As New Falcon_Dic.Clas_Forms.Call_Forms
        Dim ltxt_id As Control = Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True).FirstOrDefault

        lcls_parameters_forms.Id = IIf(IsNumeric(ltxt_id?.Text), ltxt_id?.Text, 0)
        '// O cadastro do ponto novo recebe o projeto, o patrimônio e a data de instalação.
        If sender.Name.ToString.EndsWith("_New") Then
            lcls_parameters_forms.Rule_Alias = "_New"
            ' "New" matches what the point LostFocus handler derives from the last three letters
            ' of Txt_Id_Ponto_Notavel_New. The lookup therefore fills the same block.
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
            ' In a replacement, the old point comes from the entry box, but a row already in the
            ' removal grid takes precedence. Rows.Count > 1 means at least one added row besides
            ' the new-row placeholder.
            If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Pnt_Replace Then
                lcls_parameters_forms.Rule_Mov = icls_Parameters_Forms.Rule_Mov
                lcls_parameters_forms.Id_Old = IIf(IsNumeric(Txt_Id_Ponto_Notavel_Old.Text), Txt_Id_Ponto_Notavel_Old.Text, 0)
                If Dwg_Ponto_Notavel_Retirar.Rows.Count > 1 Then lcls_parameters_forms.Id_Old = Dwg_Ponto_Notavel_Retirar.Rows(0).Cells("id_ponto_notavel").Value
            End If
        End If

        Call_Form(Me, sender, lcls_parameters_forms)
    End Sub

    ''' <summary>
    ''' The button passes True, while the laudo box's LostFocus passes False.
    ''' </summary>
    Private Sub Btn_Localiza_Outro_Laudo_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Outro_Laudo.Click
        Search_Report_Warehouse(True)
    End Sub

    Private Sub Btn_Localiza_Outra_Saida_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Outra_Saida.Click
        Search_Requisition_Warehouse(True)
    End Sub

#End Region

#Region "Caixas de Texto de Pesquisa"

    Private Sub Txt_Id_Ponto_Notavel_Old_New_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Ponto_Notavel_Old.LostFocus, Txt_Id_Ponto_Notavel_New.LostFocus
        If ibln_control_search AndAlso Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 AndAlso idbl_ctrl_ids <> Convert.ToDouble(sender.Text) Then
            ' The last three letters of the name ("Old" or "New") tell the shared lookup which
            ' block to fill.
            istr_aux_search = sender.Name.Substring(sender.Name.Length - 3, 3)
            Localizar_Sub_Tabelas(sender.Text, Normalize_Table_Name(sender.Name))
        End If
    End Sub

    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Pnt_Movimento.LostFocus, Txt_Id_Tipo_Pnt_Causas.LostFocus,
        Txt_Id_Pat.LostFocus, Txt_Id_Tipo_Pnt_Mov_Clas.LostFocus
        If ibln_control_search Then
            ' Cleared so a sub-table lookup is not routed to the old or new point block by a value
            ' left from an earlier search.
            istr_aux_search = String.Empty
            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 AndAlso idbl_ctrl_ids <> Convert.ToDouble(sender.Text) AndAlso
               Not sender.ReadOnly AndAlso sender.Enabled Then
                Localizar_Sub_Tabelas(sender.Text, Normalize_Table_Name(sender.Name))
            End If
        End If
    End Sub

    '// F3 abre a pesquisa e F2 o cadastro do bloco da caixa (o ponto pelo seu próprio botão).
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Ponto_Notavel_Old.KeyDown, Txt_Id_Ponto_Notavel_New.KeyDown,
        Txt_Id_Pat.KeyDown, Txt_Id_Tipo_Pnt_Causas.KeyDown, Txt_Id_Tipo_Pnt_Movimento.KeyDown, Txt_Id_Tipo_Pnt_Mov_Clas.KeyDown
        ' Only F2 and F3 on an editable, enabled box go further. SuppressKeyPress keeps the key
        ' from reaching the text box.
        If sender.ReadOnly OrElse Not sender.Enabled OrElse (e.KeyCode <> Keys.F3 AndAlso e.KeyCode <> Keys.F2) Then Exit Sub
        e.SuppressKeyPress = True
        ' The button is found by name: the text-box prefix is replaced with the search prefix for
        ' F3 or the registration prefix for F2.
        Dim lbot_button As Control = Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, If(e.KeyCode = Keys.F3, CO_Button_Search, CO_Button_Registration)), True).FirstOrDefault
        If lbot_button Is Nothing Then Exit Sub
        If e.KeyCode = Keys.F2 Then
            Btn_Cadastro_Sub_Tabelas_Click(lbot_button, e)
        ElseIf sender Is Txt_Id_Ponto_Notavel_Old OrElse sender Is Txt_Id_Ponto_Notavel_New Then
            CallByName(Me, lbot_button.Name & "_Click", CallType.Method, lbot_button, e)
        Else
            Btn_Localiza_Sub_Tabelas_Click(lbot_button, e)
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id_Ponto_Notavel_Old.GotFocus, Txt_Id_Ponto_Notavel_New.GotFocus, Txt_Sequencia_Os.GotFocus,
        Txt_Id_Tipo_Pnt_Movimento.GotFocus, Txt_Id_Tipo_Pnt_Causas.GotFocus, Txt_Id_Pat.GotFocus, Txt_Id_Tipo_Pnt_Mov_Clas.GotFocus,
        Txt_Id_Saida_Almox.GotFocus, Txt_Id_Laudo_Almox.GotFocus
        ' Saves the value on entry so the LostFocus handlers can skip a lookup when nothing
        ' changed. Non-numeric text is saved as 0.
        If ibln_control_search AndAlso Not sender.ReadOnly AndAlso sender.Enabled Then
            sender.SelectAll()
            idbl_ctrl_ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id_Ponto_Notavel_Old.KeyPress, Txt_Id_Ponto_Notavel_New.KeyPress, Txt_Sequencia_Os.KeyPress,
        Txt_Id_Tipo_Pnt_Movimento.KeyPress, Txt_Id_Tipo_Pnt_Causas.KeyPress, Txt_Id_Pat.KeyPress, Txt_Id_Tipo_Pnt_Mov_Clas.KeyPress,
        Txt_Id_Saida_Almox.KeyPress, Txt_Id_Laudo_Almox.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    '// A causa marcada como "desativa" marca a desativação.
    Private Sub Txt_Id_Tipo_Pnt_Causas_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Pnt_Causas.TextChanged
        ' This can only turn Chk_Desativa on, never off. Choosing a non-deactivating cause
        ' afterwards leaves it checked, and the checkbox decides the movement type 3 or 2 when a
        ' point is added.
        If ibln_control_search AndAlso IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 AndAlso Not Chk_Desativa.Checked Then
            Chk_Desativa.Checked = Get_Value_Field_Table("`desativa`", CO_Table_Tipo_Pnt_Causas, "`id` = " & sender.Text, False, Integracao.BD_Falcon, False, False)
        End If
    End Sub

    Private Sub Txt_Sequencia_Os_LostFocus(sender As Object, e As EventArgs) Handles Txt_Sequencia_Os.LostFocus
        ' Unlike the id boxes, there is no changed-value check, so every exit with a positive
        ' sequence repeats the search.
        If ibln_control_search AndAlso IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then Search_Service_Order_Commercial(sender.Text, 0, 0)
    End Sub

    Private Sub Txt_Id_Laudo_Almox_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Laudo_Almox.LostFocus
        If ibln_control_search AndAlso Not sender.ReadOnly AndAlso IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then Search_Report_Warehouse(False)
    End Sub

    Private Sub Txt_Id_Saida_Almox_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Saida_Almox.LostFocus
        If ibln_control_search AndAlso Not sender.ReadOnly AndAlso IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then Search_Requisition_Warehouse(False)
    End Sub

    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(sender As Object, e As EventArgs) Handles Dtp_Dt_Retirada.ValueChanged, Dtp_Dt_Instalacao.ValueChanged
        ' Moves the picker to its next date part. This also fires when code assigns Value, as the
        ' add handler does when it resets the removal date.
        If ibln_control_search Then SendKeys.Send("{Right}")
    End Sub

    Private Sub Txt_Parecer_TextChanged(sender As Object, e As EventArgs) Handles Txt_Parecer.TextChanged
        ' Reassigning Text raises TextChanged again. That second pass finds no line break and
        ' stops.
        If ibln_control_search Then sender.Text = sender.Text.ToString.Replace(vbCrLf, "")
    End Sub

#End Region

#Region "Validação"

    '// Diferenças entre o que se retira e o que os laudos cobrem, um aviso por material.
    Private Sub Valid_Report()
        ' The resulting text is copied into each new removal row's "validacao" cell, so it must be
        ' computed before a point is added.
        Txt_Analise_Laudo.Clear()
        For Each Rs_Row As DataGridViewRow In Dwg_Valida_Total_Retirar.Rows
            ' Rows without a material id, such as the new-row placeholder, are skipped. Val on the
            ' value & "" turns Nothing or blank into 0, so an empty difference is ignored.
            ' Warnings are joined with ";". Example: differences 2 and -1 give two warnings
            ' separated by a semicolon.
            If Not IsNothing(Rs_Row.Cells("id_material").Value) AndAlso Val(Rs_Row.Cells("quantidade_diferenca").Value & "") <> 0 Then
                Txt_Analise_Laudo.Text &= IIf(Txt_Analise_Laudo.Text.Trim.Length > 0, ";", "") & " - O material " & Rs_Row.Cells("id_material").Value & " - " & Rs_Row.Cells("ds_material").Value &
                                          ", está com a diferença de " & Rs_Row.Cells("quantidade_diferenca").Value & " na quantidade do laudo!"
            End If
        Next
    End Sub

    '// Diferenças entre o que se instala e o que as requisições entregam, um aviso por material.
    Private Sub Valid_Out()
        Txt_Analise_Requisicao.Clear()
        For Each Rs_Row As DataGridViewRow In Dwg_Valida_Total_Instalar.Rows
            ' Same rule as Valid_Report, but warnings are separated by line breaks instead of ";".
            If Not IsNothing(Rs_Row.Cells("id_material").Value) AndAlso Val(Rs_Row.Cells("quantidade_diferenca").Value & "") <> 0 Then
                Txt_Analise_Requisicao.Text &= IIf(Txt_Analise_Requisicao.Text.Trim.Length > 0, vbCrLf, "") & " - O material " & Rs_Row.Cells("id_material").Value & " - " & Rs_Row.Cells("ds_material").Value &
                                               ", está com a diferença de " & Rs_Row.Cells("quantidade_diferenca").Value & " na quantidade da requisição!"
            End If
        Next
    End Sub

#End Region

End Class
