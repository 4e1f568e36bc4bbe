Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Mod_Head

'// Eventos da janela: barra dos itens do projeto (movimentações), blocos do tipo de projeto e do
'// patrimônio, datas e campos.
Partial Public Class Frm_Cadastro_Prj
    Inherits System.Windows.Forms.Form

#Region "Itens do projeto"
    '// O botão de um item mostra a aba da sua grade.
    Private Sub Tsp_Barra_Opcoes_Itens_Tsddb_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador.Click, Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador.Click,
        Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel.Click, Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao.Click,
        Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao.Click
        ' The button name becomes the grid name by swapping its prefix, so
        ' Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel selects the tab holding
        ' Dwg_Prj_Ponto_Notavel. The search reaches nested controls, and the grid must sit
        ' directly on its tab page because its Parent is what gets selected.
        Tcl_Dados.SelectedTab = Controls.Find(sender.Name.ToString.Replace("Tsp_Barra_Opcoes_Itens_Tsddb_", "Dwg_Prj_"), True)(0).Parent
    End Sub
    '// Adicionar, desativar e substituir um item: a janela de movimentação do item, no projeto e no
    '// patrimônio da janela; ao gravar ela recarrega a grade do item (Load_Prj_*).
    Private Sub Tsp_Barra_Opcoes_Itens_Tsmi_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Adicionar.Click, Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Desativar.Click,
        Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Substituir.Click,
        Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Adicionar.Click,
        Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Desativar.Click,
        Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Substituir.Click, Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Adicionar.Click,
        Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Desativar.Click, Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Substituir.Click,
        Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Adicionar.Click,
        Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Desativar.Click,
        Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Substituir.Click,
        Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Adicionar.Click,
        Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Desativar.Click,
        Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Substituir.Click
        ' An empty or non-numeric id counts as 0, so no movement form opens until a project is
        ' loaded or saved.
        If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) = 0 Then
            MessageBox.Show("Você precisa ter um projeto informado!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim cfrm As New Call_Forms
        With cfrm
            .Id_Project = CDbl(Txt_Id.Text)
            .Sg_Project = Txt_Sigla.Text
            .Ds_Project = Txt_Descricao.Text
            ' A blank or non-numeric patrimony id is passed as 0 rather than stopping the call.
            .Id_Pat = CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0))
            .Ds_Pat = Txt_Ds_Pat.Text
            .Dt_Pat_Start = Dtp_Dt_Inicio.Value
            .Dt_Pat_Finish = Dtp_Dt_Termino.Value
            ' The rule comes from the menu item's suffix: "_Adicionar" installs and "_Desativar"
            ' removes. Every other item, such as ..._Dmv_Tsmi_Substituir, falls through to
            ' replace.
            .Rule_Mov = If(sender.Name.EndsWith("_Adicionar"), CO_Rule_Mov_Eq_Install, If(sender.Name.EndsWith("_Desativar"), CO_Rule_Mov_Eq_Remove, CO_Rule_Mov_Eq_Replace))
        End With
        ' The clicked item stays disabled while Call_Form_Mov runs. DoEvents lets the disabled
        ' state paint before the call.
        sender.Enabled = False : Application.DoEvents()
        Mod_Forms.Call_Form_Mov(Me, sender, cfrm)
        sender.Enabled = True : Application.DoEvents()
    End Sub
#End Region

#Region "Sub-tabelas e rodapé"
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' The audit view gets this form's table and the current id, with 0 when the id is not
        ' numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Pat.Click, Btn_Localiza_Tipo_Projeto.Click
        Search_Sub_Table_Click(Me, sender)
    End Sub
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Tipo_Projeto.Click
        Dim cfrm As New Call_Forms
        ' The id box is found by swapping CO_Button_Registration for CO_TextBox_Id in the button
        ' name. The last match is used, and a non-numeric id opens the registration form with 0.
        Dim ctrl_Id As Control = Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True).Last
        cfrm.Id = IIf(IsNumeric(ctrl_Id.Text), ctrl_Id.Text, 0)
        Mod_Forms.Call_Form(Me, sender, cfrm)
    End Sub
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ant_Tipo_Projeto.Click, Btn_Reg_Pri_Tipo_Projeto.Click, Btn_Reg_Prox_Tipo_Projeto.Click, Btn_Reg_Ult_Tipo_Projeto.Click
        ' The sub-table's field controls are passed locked, so navigating the project type only
        ' fills them and the user cannot edit them.
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.Name, Locked:=True))
    End Sub
#End Region

#Region "Campos"
    '// Um id positivo diferente do que o campo tinha ao receber o foco; o patrimônio traz também o seu período.
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Pat.LostFocus, Txt_Id_Tipo_Projeto.LostFocus
        ' AndAlso keeps CDbl(sender.Text) from running on non-numeric text. The value from
        ' GotFocus means tabbing through an unchanged id does not search again. The table to
        ' search is derived from the text box's own name.
        If ibln_control_search AndAlso CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 AndAlso idbl_Ctrl_Ids <> CDbl(sender.Text) Then
            Localizar_Sub_Tabelas(CDbl(sender.Text), Normalize_Table_Name(sender.Name.ToString))
        End If
    End Sub
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                ' Only a positive id that differs from the value at focus triggers a reload.
                If idbl_Ctrl_Ids <> CDbl(sender.Text) Then Localizar(CDbl(sender.Text))
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                ' Blank text is reset to "0". Non-numeric, non-blank text is left as typed.
                sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus, Txt_Id_Pat.GotFocus, Txt_Id_Tipo_Projeto.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' The value at focus is kept in idbl_Ctrl_Ids so the LostFocus handlers can detect a
            ' change. All three id boxes share this one field.
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress, Txt_Id_Pat.KeyPress, Txt_Id_Tipo_Projeto.KeyPress
        Integer_Only(e.KeyChar)
    End Sub
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Pat.KeyDown, Txt_Id_Tipo_Projeto.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' SuppressKeyPress keeps F3 out of the text box. The search method is called by name
            ' with the matching Btn_Localiza button as sender, and LastOrDefault gives Nothing
            ' when no button matches.
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True).LastOrDefault, e)
        End If
    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 in the main id box runs the toolbar search, as the Localizar button would.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        ' This runs only while ibln_control_search is set, so Load and the key handlers, which
        ' clear the flag, do not trigger the select-all.
        If ibln_control_search Then sender.SelectAll()
    End Sub
    Private Sub Other_Fields_DoubleClick(sender As Object, e As EventArgs) Handles Txt_Descricao.DoubleClick
        ' Double-clicking rewrites the description through Get_First_ToUpper.
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
    End Sub
    '// O término acompanha o início.
    Private Sub Dtp_Dt_Inicio_LostFocus(sender As Object, e As EventArgs) Handles Dtp_Dt_Inicio.LostFocus
        ' Leaving the start date recomputes the end date with a period of 0.
        Get_Period_Between_DateTimePicker(Dtp_Dt_Inicio, Dtp_Dt_Termino, 0)
    End Sub
    '// Cada parte da data digitada passa o cursor à parte seguinte.
    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(sender As Object, e As EventArgs) Handles Dtp_Dt_Inicio.ValueChanged, Dtp_Dt_Termino.ValueChanged
        ' The Focused check limits this to user edits, and ibln_control_search is False during
        ' Load. A date set in code therefore sends no Right key.
        If ibln_control_search AndAlso sender.Focused Then SendKeys.Send("{Right}")
    End Sub
#End Region

End Class
