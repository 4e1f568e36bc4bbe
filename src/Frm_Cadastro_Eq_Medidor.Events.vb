Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Rel

'// Eventos da janela: barra de ferramentas, blocos das sub-tabelas e campos.
Partial Public Class Frm_Cadastro_Eq_Medidor
    Inherits System.Windows.Forms.Form

#Region "Barra de Opções"

    ''' <summary>
    ''' Saving always writes to the table, even when records are read from the view. A return of 1
    ''' resets the toolbar. A return of 2 asks whether to reactivate the record. Any other return
    ''' leaves the form and toolbar unchanged.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' An empty or non-numeric Id, such as "" or "abc", is passed as 0.
        Dim dbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        Dim int_Return As Integer = Save(Me, istr_Table_Name, dbl_Id)
        '// 1 = gravado; 2 = o registro existe desativado.
        If int_Return = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        ElseIf int_Return = 2 Then
            ' Button2 is the default, so pressing Enter in this dialog answers No. A disabled
            ' record is reactivated only by an explicit Yes.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System,
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' Save_Reactivate takes an array of table names; here it gets only this form's
                ' table. The toolbar is reset only when reactivation returns True.
                If Save_Reactivate({istr_Table_Name}, dbl_Id) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar returns to its default state only when Exclude returns True. A refused or
        ' failed delete keeps the current record and buttons.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        End If
    End Sub
    ''' <summary>
    ''' One handler serves all five buttons. It picks the action by testing the lowercase button
    ''' name against each constant in turn. The first Contains that matches wins, so the order of
    ''' the tests matters if one constant also occurs inside another button's name.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
            Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        '// O nome do botão escolhe a ação: pesquisa, próximo, anterior, primeiro ou último.
        Dim str_Button As String = sender.Name.ToString.ToLower
        If str_Button.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf str_Button.Contains(CO_Btn_Manager_Next) Then
            ' Next starts from the current Id. When the Id box is empty or not numeric it starts
            ' from 0.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf str_Button.Contains(CO_Btn_Manager_Previous) Then
            ' Previous falls back to 1 rather than 0, so with an empty Id box this becomes
            ' Localizar(1, previous).
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf str_Button.Contains(CO_Btn_Manager_First) Then
            ' First and last pass 0 as the Id. Only the navigate type tells them apart here.
            Localizar(0, CO_Navigate_First)
        ElseIf str_Button.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_Table_Name)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' AndAlso stops CDbl from seeing non-numeric text. Ids such as "0", "-3" or "abc" do
        ' nothing.
        If IsNumeric(Txt_Id.Text) AndAlso CDbl(Txt_Id.Text) > 0 Then Set_Default_Registry(istr_Table_Name, Txt_Id.Text)
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' The status bar double-click shows the audit for the current Id, or for 0 when the box is
        ' not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub

#End Region

#Region "Sub Tabelas"

    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Fabricante.Click, Btn_Localiza_Grandeza_Medida_Eq_Medidor.Click, Btn_Localiza_Material_Almox.Click,
            Btn_Localiza_Modulo_Corte_Eq_Medidor.Click, Btn_Localiza_Modulo_Display_Eq_Medidor.Click, Btn_Localiza_Situacao_Eq_Medidor.Click,
            Btn_Localiza_Tipo_Comunicacao_Eq_Medidor.Click, Btn_Localiza_Tipo_Corrente_Maxima.Click, Btn_Localiza_Tipo_Corrente_Nominal.Click,
            Btn_Localiza_Tipo_Eq_Medidor.Click, Btn_Localiza_Tipo_Fases_Polos.Click, Btn_Localiza_Tipo_Instalacao.Click,
            Btn_Localiza_Tipo_Tensao.Click, Btn_Localiza_Tipo_Unidade.Click
        ' The pressed button itself is passed on, so one shared handler serves every lookup block.
        Search_Sub_Table_Click(Me, sender)
    End Sub
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Fabricante.Click, Btn_Cadastro_Grandeza_Medida_Eq_Medidor.Click, Btn_Cadastro_Modulo_Corte_Eq_Medidor.Click,
            Btn_Cadastro_Modulo_Display_Eq_Medidor.Click, Btn_Cadastro_Situacao_Eq_Medidor.Click, Btn_Cadastro_Tipo_Comunicacao_Eq_Medidor.Click,
            Btn_Cadastro_Tipo_Corrente_Maxima.Click, Btn_Cadastro_Tipo_Corrente_Nominal.Click, Btn_Cadastro_Tipo_Eq_Medidor.Click,
            Btn_Cadastro_Tipo_Fase_Conexao.Click, Btn_Cadastro_Tipo_Instalacao.Click, Btn_Cadastro_Tipo_Tensao.Click, Btn_Cadastro_Tipo_Unidade.Click
        '// Abre o cadastro da sub-tabela no id da caixa do bloco (Btn_Cadastro_X -> Txt_Id_X).
        Dim Txt_Id_Sub As TextBox = Nothing
        ' Controls.Find with True also searches nested containers, so the Id box can sit inside
        ' any group box. If several TextBoxes match, the last one found is kept.
        For Each Ctrl As Control In Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)
            If TypeOf Ctrl Is TextBox Then Txt_Id_Sub = Ctrl
        Next
        ' The sub-table form gets the Id typed in the block, or 0 when that box is not numeric.
        Dim cfrm As New Call_Forms With {.Id = IIf(IsNumeric(Txt_Id_Sub.Text), Txt_Id_Sub.Text, 0)}
        Call_Form(Me, sender, cfrm)
    End Sub
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ant_Fabricante.Click, Btn_Reg_Ant_Grandeza_Medida_Eq_Medidor.Click, Btn_Reg_Ant_Material_Almox.Click,
            Btn_Reg_Ant_Modulo_Corte_Eq_Medidor.Click, Btn_Reg_Ant_Modulo_Display_Eq_Medidor.Click, Btn_Reg_Ant_Situacao_Eq_Medidor.Click,
            Btn_Reg_Ant_Tipo_Comunicacao_Eq_Medidor.Click, Btn_Reg_Ant_Tipo_Corrente_Maxima.Click, Btn_Reg_Ant_Tipo_Corrente_Nominal.Click,
            Btn_Reg_Ant_Tipo_Eq_Medidor.Click, Btn_Reg_Ant_Tipo_Fases_Polos.Click, Btn_Reg_Ant_Tipo_Instalacao.Click, Btn_Reg_Ant_Tipo_Tensao.Click,
            Btn_Reg_Ant_Tipo_Unidade.Click, Btn_Reg_Pri_Fabricante.Click, Btn_Reg_Pri_Grandeza_Medida_Eq_Medidor.Click,
            Btn_Reg_Pri_Material_Almox.Click, Btn_Reg_Pri_Modulo_Corte_Eq_Medidor.Click, Btn_Reg_Pri_Modulo_Display_Eq_Medidor.Click,
            Btn_Reg_Pri_Situacao_Eq_Medidor.Click, Btn_Reg_Pri_Tipo_Comunicacao_Eq_Medidor.Click, Btn_Reg_Pri_Tipo_Corrente_Maxima.Click,
            Btn_Reg_Pri_Tipo_Corrente_Nominal.Click, Btn_Reg_Pri_Tipo_Eq_Medidor.Click, Btn_Reg_Pri_Tipo_Fases_Polos.Click,
            Btn_Reg_Pri_Tipo_Instalacao.Click, Btn_Reg_Pri_Tipo_Tensao.Click, Btn_Reg_Pri_Tipo_Unidade.Click, Btn_Reg_Prox_Fabricante.Click,
            Btn_Reg_Prox_Grandeza_Medida_Eq_Medidor.Click, Btn_Reg_Prox_Material_Almox.Click, Btn_Reg_Prox_Modulo_Corte_Eq_Medidor.Click,
            Btn_Reg_Prox_Modulo_Display_Eq_Medidor.Click, Btn_Reg_Prox_Situacao_Eq_Medidor.Click, Btn_Reg_Prox_Tipo_Comunicacao_Eq_Medidor.Click,
            Btn_Reg_Prox_Tipo_Corrente_Maxima.Click, Btn_Reg_Prox_Tipo_Corrente_Nominal.Click, Btn_Reg_Prox_Tipo_Eq_Medidor.Click,
            Btn_Reg_Prox_Tipo_Fases_Polos.Click, Btn_Reg_Prox_Tipo_Instalacao.Click, Btn_Reg_Prox_Tipo_Tensao.Click, Btn_Reg_Prox_Tipo_Unidade.Click,
            Btn_Reg_Ult_Fabricante.Click, Btn_Reg_Ult_Grandeza_Medida_Eq_Medidor.Click, Btn_Reg_Ult_Material_Almox.Click,
            Btn_Reg_Ult_Modulo_Corte_Eq_Medidor.Click, Btn_Reg_Ult_Modulo_Display_Eq_Medidor.Click, Btn_Reg_Ult_Situacao_Eq_Medidor.Click,
            Btn_Reg_Ult_Tipo_Comunicacao_Eq_Medidor.Click, Btn_Reg_Ult_Tipo_Corrente_Maxima.Click, Btn_Reg_Ult_Tipo_Corrente_Nominal.Click,
            Btn_Reg_Ult_Tipo_Eq_Medidor.Click, Btn_Reg_Ult_Tipo_Fases_Polos.Click, Btn_Reg_Ult_Tipo_Instalacao.Click, Btn_Reg_Ult_Tipo_Tensao.Click,
            Btn_Reg_Ult_Tipo_Unidade.Click
        ' Every first, previous, next and last button of every block shares this handler. The
        ' sender is passed through together with the block's fields, looked up with Locked:=True.
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.Name, Locked:=True))
    End Sub
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Alimentador.LostFocus, Txt_Id_Conjunto_Eletrico.LostFocus, Txt_Id_Fabricante.LostFocus, Txt_Id_Grandeza_Medida_Eq_Medidor.LostFocus,
            Txt_Id_Material_Almox.LostFocus, Txt_Id_Modulo_Corte_Eq_Medidor.LostFocus, Txt_Id_Modulo_Display_Eq_Medidor.LostFocus,
            Txt_Id_Proprietario.LostFocus, Txt_Id_Regiao.LostFocus, Txt_Id_Situacao_Eq_Medidor.LostFocus, Txt_Id_Subestacao.LostFocus,
            Txt_Id_Tipo_Comunicacao_Eq_Medidor.LostFocus, Txt_Id_Tipo_Corrente_Maxima.LostFocus, Txt_Id_Tipo_Corrente_Nominal.LostFocus,
            Txt_Id_Tipo_Eq_Medidor.LostFocus, Txt_Id_Tipo_Fases_Polos.LostFocus, Txt_Id_Tipo_Instalacao.LostFocus, Txt_Id_Tipo_Tensao.LostFocus,
            Txt_Id_Tipo_Unidade.LostFocus
        '// Procura o id digitado quando mudou desde o GotFocus; zero ou vazio limpa o bloco. Caixa travada não pesquisa.
        If ibln_control_search AndAlso Not sender.ReadOnly Then
            ' Text of "0", empty or non-numeric counts as zero. In that case the block is cleared
            ' rather than searched.
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                ' idbl_Ctrl_Ids is also the main record's Id. GotFocus on any Id box overwrites it
                ' with that box's value on entry. Example: a box that held 7 on entry and still
                ' holds 7 on leaving is not searched again.
                If idbl_Ctrl_Ids <> CDbl(sender.Text) Then Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.Name))
            Else
                ' The block is cleared through the sender, so only the fields tied to this Id box
                ' are affected.
                Fields_Clear(Me, sender)
            End If
        End If
    End Sub
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Fabricante.KeyDown, Txt_Id_Grandeza_Medida_Eq_Medidor.KeyDown, Txt_Id_Material_Almox.KeyDown,
            Txt_Id_Modulo_Corte_Eq_Medidor.KeyDown, Txt_Id_Modulo_Display_Eq_Medidor.KeyDown, Txt_Id_Situacao_Eq_Medidor.KeyDown,
            Txt_Id_Tipo_Comunicacao_Eq_Medidor.KeyDown, Txt_Id_Tipo_Corrente_Maxima.KeyDown, Txt_Id_Tipo_Corrente_Nominal.KeyDown,
            Txt_Id_Tipo_Eq_Medidor.KeyDown, Txt_Id_Tipo_Fases_Polos.KeyDown, Txt_Id_Tipo_Instalacao.KeyDown, Txt_Id_Tipo_Tensao.KeyDown,
            Txt_Id_Tipo_Unidade.KeyDown
        '// F3 aciona o botão de pesquisa do bloco (Txt_Id_X -> Btn_Localiza_X).
        If e.KeyCode = Keys.F3 Then
            ' The key is suppressed even when no matching search button is found.
            e.SuppressKeyPress = True
            Dim Btn_Search As Button = Nothing
            ' This inverts the mapping used by the Cadastro handler: the Id-box prefix is swapped
            ' for the search-button prefix.
            For Each Ctrl As Control In Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)
                If TypeOf Ctrl Is Button Then Btn_Search = Ctrl
            Next
            ' The search method is found by name at run time on this form. It receives the button
            ' and these key arguments, as a click handler would.
            If Btn_Search IsNot Nothing Then CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Btn_Search, e)
        End If
    End Sub

#End Region

#Region "Campos"

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' IIf returns either the text or 0. The comparison then converts "15" to 15 before
            ' testing it against zero.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                ' Only the Id is passed, so Navigate_Type is empty. The lookup runs only when the
                ' Id differs from the one stored on entry.
                If idbl_Ctrl_Ids <> CDbl(sender.Text) Then Localizar(sender.Text)
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                ' Only blank text is replaced with "0". Non-numeric text such as "abc" is left as
                ' typed.
                sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus, Txt_Id_Alimentador.GotFocus, Txt_Id_Conjunto_Eletrico.GotFocus, Txt_Id_Fabricante.GotFocus,
            Txt_Id_Grandeza_Medida_Eq_Medidor.GotFocus, Txt_Id_Material_Almox.GotFocus, Txt_Id_Modulo_Corte_Eq_Medidor.GotFocus,
            Txt_Id_Modulo_Display_Eq_Medidor.GotFocus, Txt_Id_Proprietario.GotFocus, Txt_Id_Regiao.GotFocus, Txt_Id_Situacao_Eq_Medidor.GotFocus,
            Txt_Id_Subestacao.GotFocus, Txt_Id_Tipo_Comunicacao_Eq_Medidor.GotFocus, Txt_Id_Tipo_Corrente_Maxima.GotFocus,
            Txt_Id_Tipo_Corrente_Nominal.GotFocus, Txt_Id_Tipo_Eq_Medidor.GotFocus, Txt_Id_Tipo_Fase_Conexao.GotFocus,
            Txt_Id_Tipo_Fases_Polos.GotFocus, Txt_Id_Tipo_Instalacao.GotFocus, Txt_Id_Tipo_Tensao.GotFocus, Txt_Id_Tipo_Unidade.GotFocus
        If ibln_control_search Then
            ' Selecting all lets typing replace the old Id instead of appending to it.
            sender.SelectAll()
            '// Guarda o id ao entrar; o LostFocus só pesquisa se mudou.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress, Txt_Id_Alimentador.KeyPress, Txt_Id_Conjunto_Eletrico.KeyPress, Txt_Id_Fabricante.KeyPress,
            Txt_Id_Grandeza_Medida_Eq_Medidor.KeyPress, Txt_Id_Material_Almox.KeyPress, Txt_Id_Modulo_Corte_Eq_Medidor.KeyPress,
            Txt_Id_Modulo_Display_Eq_Medidor.KeyPress, Txt_Id_Proprietario.KeyPress, Txt_Id_Regiao.KeyPress, Txt_Id_Situacao_Eq_Medidor.KeyPress,
            Txt_Id_Subestacao.KeyPress, Txt_Id_Tipo_Comunicacao_Eq_Medidor.KeyPress, Txt_Id_Tipo_Corrente_Maxima.KeyPress,
            Txt_Id_Tipo_Corrente_Nominal.KeyPress, Txt_Id_Tipo_Eq_Medidor.KeyPress, Txt_Id_Tipo_Fase_Conexao.KeyPress,
            Txt_Id_Tipo_Fases_Polos.KeyPress, Txt_Id_Tipo_Instalacao.KeyPress, Txt_Id_Tipo_Tensao.KeyPress, Txt_Id_Tipo_Unidade.KeyPress,
            Txt_Nr_Digitos.KeyPress
        ' Txt_Nr_Digitos is not an Id box, yet it shares this integer-only key filter.
        Integer_Only(e.KeyChar)
    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Unlike the form-level shortcuts, this press does not check whether Localizar is
            ' enabled or visible.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Modelo.GotFocus, Txt_Nr_Digitos.GotFocus, Txt_Nr_Serie.GotFocus, Txt_Sigla.GotFocus
        ' When ibln_control_search is False, focus changes caused by code do not select the text.
        If ibln_control_search Then sender.SelectAll()
    End Sub
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Only the description field is recased on leaving. The flag keeps a record being loaded
        ' from being recased.
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
    End Sub
    Private Sub Other_Fields_Numeric_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Constante.KeyPress, Txt_Constante_Kvar_FP.KeyPress, Txt_Constante_Kvar_P.KeyPress, Txt_Constante_Kvarh_FP.KeyPress,
            Txt_Constante_Kvarh_P.KeyPress, Txt_Constante_Kw_FP.KeyPress, Txt_Constante_Kw_P.KeyPress, Txt_Constante_Kwh_FP.KeyPress,
            Txt_Constante_Kwh_I.KeyPress, Txt_Constante_Kwh_P.KeyPress
        ' All ten constant fields share the same limits in Decimal_Only.
        Decimal_Only(sender, e, 19, 2)
    End Sub
    Private Sub Other_Fields_Numeric_LostFocus(sender As Object, e As EventArgs) Handles Txt_Constante.LostFocus, Txt_Constante_Kvar_FP.LostFocus, Txt_Constante_Kvar_P.LostFocus, Txt_Constante_Kvarh_FP.LostFocus,
            Txt_Constante_Kvarh_P.LostFocus, Txt_Constante_Kw_FP.LostFocus, Txt_Constante_Kw_P.LostFocus, Txt_Constante_Kwh_FP.LostFocus,
            Txt_Constante_Kwh_I.LostFocus, Txt_Constante_Kwh_P.LostFocus
        ' The field is reformatted from its tag when focus leaves. This restores the format that
        ' GotFocus strips on entry.
        If ibln_control_search Then Format_Number_Tag(sender)
    End Sub
    Private Sub Other_Fields_Numeric_GotFocus(sender As Object, e As EventArgs) Handles Txt_Constante.GotFocus, Txt_Constante_Kvar_FP.GotFocus, Txt_Constante_Kvar_P.GotFocus, Txt_Constante_Kvarh_FP.GotFocus,
            Txt_Constante_Kvarh_P.GotFocus, Txt_Constante_Kw_FP.GotFocus, Txt_Constante_Kw_P.GotFocus, Txt_Constante_Kwh_FP.GotFocus,
            Txt_Constante_Kwh_I.GotFocus, Txt_Constante_Kwh_P.GotFocus
        If ibln_control_search Then
            ' On entry the text is converted to a plain Double, so the user edits an unformatted
            ' number. Non-numeric text becomes 0.
            sender.Text = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If
    End Sub
    Private Sub Other_Fields_Description_TextChanged(sender As Object, e As EventArgs) Handles Txt_Ds_Grandeza_Medida_Eq_Medidor.TextChanged, Txt_Ds_Tipo_Corrente_Nominal.TextChanged, Txt_Ds_Tipo_Eq_Medidor.TextChanged,
            Txt_Ds_Tipo_Tensao.TextChanged, Txt_Sg_Tipo_Fases_Polos.TextChanged
        ' Localizar sets the flag to False while it loads. The descriptions filled in by a record
        ' load therefore do not overwrite the saved Descricao.
        If ibln_control_search Then Self_Description()
    End Sub
    Private Sub Btn_Refresh_Mcpse_Click(sender As Object, e As EventArgs) Handles Btn_Refresh_Mcpse.Click
        ' The view is preferred when it exists. Here the name keeps its backticks, unlike in
        ' Initialize_Controls.
        Set_Field_Mcpse(Me, IIf(istr_View_Name.Trim.Length > 0, istr_View_Name, istr_Table_Name))
    End Sub

#End Region

#Region "Rotinas"

    Public Overloads Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        '// Os eventos dos campos ficam mudos enquanto o registro é carregado.
        ibln_control_search = False
        ' Records are read from the view when one exists, otherwise from the table. The owner
        ' criterion limits which records are found.
        Dim int_Return As Integer = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        ' A negative return leaves the toolbar and Id box untouched.
        If int_Return > -1 Then
            If int_Return = 1 Then
                ' After a record is loaded, its Id becomes the stored value. Leaving Txt_Id
                ' unchanged then does not search again.
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf int_Return = 0 AndAlso Txt_Id.Enabled Then
                ' When nothing is found and the Id box is editable, it is reset to 0 and focused.
                ' The flag is still False, so GotFocus does not overwrite the stored Id.
                Txt_Id.Text = 0
                Txt_Id.Focus()
            End If
            ' The toolbar is reset for both a found and a not-found result.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' The lock is applied after the toolbar reset, so Txt_Id ends disabled whatever state the
        ' reset leaves it in.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ' The flag is set back only at the end, so field events fired while loading are ignored.
        ibln_control_search = True
    End Sub
    '// Volta da pesquisa das sub-tabelas; o bloco qualificado (Tipo_Corrente_Nominal) vem com o nome da caixa do id.
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String, Optional ByVal Column_Name As String = "")
        ' Warehouse tables take a separate path with a fixed pair of controls. All other tables
        ' look up their block by name.
        If Not Valid_Schema_Warehouse(Table_Name) Then
            ' A non-blank Column_Name selects the block. Otherwise the bare table name does, so
            ' "`fabricante`" becomes "fabricante".
            Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, True, False, IIf(Column_Name.Trim.Length > 0, Column_Name, Table_Name.Replace("`", ""))), "", CO_Navigate_Broad, "", "", Nothing)
        Else
            ' The warehouse schema prefix is removed from the table name, and the schema is passed
            ' separately. The fields filled are the two warehouse controls set in
            ' Initialize_Controls.
            Search_Sub_Table_Default(Id, Table_Name.Replace(Integracao.BD_Almox & ".", ""), ICtrl_Warehouse_Fields_Control_Search, "", CO_Navigate_Broad, Integracao.BD_Almox, "", Nothing)
        End If
    End Sub
    '// Tipo, fases/polos, tensão, corrente nominal e grandeza medida, quando todos estão preenchidos.
    Private Sub Self_Description()
        ' All five parts must be non-blank, or the current description is kept. For example,
        ' "Eletrônico", "3F", "220V", "10A" and "kWh" give "Eletrônico 3F - 220V - 10A - kWh",
        ' which replaces any typed text.
        If Txt_Ds_Tipo_Eq_Medidor.Text.Trim.Length > 0 AndAlso Txt_Sg_Tipo_Fases_Polos.Text.Trim.Length > 0 AndAlso Txt_Ds_Tipo_Tensao.Text.Trim.Length > 0 AndAlso
           Txt_Ds_Tipo_Corrente_Nominal.Text.Trim.Length > 0 AndAlso Txt_Ds_Grandeza_Medida_Eq_Medidor.Text.Trim.Length > 0 Then
            Txt_Descricao.Text = Txt_Ds_Tipo_Eq_Medidor.Text.Trim & " " & Txt_Sg_Tipo_Fases_Polos.Text.Trim & " - " & Txt_Ds_Tipo_Tensao.Text.Trim & " - " &
                                 Txt_Ds_Tipo_Corrente_Nominal.Text.Trim & " - " & Txt_Ds_Grandeza_Medida_Eq_Medidor.Text.Trim
        End If
    End Sub

#End Region

End Class
