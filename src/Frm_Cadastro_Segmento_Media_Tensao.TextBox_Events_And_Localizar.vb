' Handles keyboard, focus and text-change events of the medium-voltage segment form, and loads a
' record into it. Almost every handler first checks ibln_control_search. Localizar sets that flag
' to False while Search fills the controls and back to True afterwards, so the cascading rules
' (acronym, description, map text, weight and length totals) react only to user edits. After a
' load, Localizar calls the same Self_ builders directly. Lookups fill the Sg_ and Ds_ boxes, and
' their TextChanged events rebuild Txt_Sigla, Txt_Descricao and Txt_Texto.
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head
Partial Public Class Frm_Cadastro_Segmento_Media_Tensao
    Inherits System.Windows.Forms.Form

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 in the id box runs the same action as the toolbar Localizar button. SuppressKeyPress
        ' keeps the key from reaching the text box.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        Txt_Descricao.GotFocus, Txt_Sigla.GotFocus, _
        Txt_Qt_Fases.GotFocus, Txt_Qt_Fios.GotFocus, Txt_X1.GotFocus, Txt_X2.GotFocus, _
        Txt_X3.GotFocus
        If ibln_control_search Then
            ' sender is Object, so SelectAll is resolved late and needs a sender that exposes it.
            ' With everything selected, typing replaces the old value instead of appending to it.
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            ' Only Txt_Descricao is wired to this handler. Its text is passed through
            ' Get_First_ToUpper when focus leaves.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    Private Sub Other_Fields_Numeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
         Txt_Vl_Comprimento.KeyPress, Txt_Vl_Comprimento_Extra.KeyPress, Txt_S_Nox.KeyPress, Txt_S_Noy.KeyPress, _
         Txt_F_Nox.KeyPress, Txt_F_Noy.KeyPress, _
         Txt_Vl_Total_Kg_Fase.KeyPress, Txt_Vl_Total_Kg_Neutro.KeyPress, Txt_Vl_Total_Comprimento.KeyPress
        ' Decimal_Only receives both the box and the event args, so it can look at the current
        ' text and reject the key through e.
        Decimal_Only(sender, e)
    End Sub

    Private Sub Other_Fields_Numeric_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            Txt_Vl_Comprimento.LostFocus, Txt_Vl_Comprimento_Extra.LostFocus, Txt_S_Nox.LostFocus, Txt_F_Noy.LostFocus, _
            Txt_F_Nox.LostFocus, Txt_S_Noy.LostFocus, _
            Txt_Vl_Total_Kg_Fase.LostFocus, Txt_Vl_Total_Kg_Neutro.LostFocus, Txt_Vl_Total_Comprimento.LostFocus
        If ibln_control_search Then
            ' Formats the value on exit. The GotFocus handler below reverses this, so the user
            ' always edits a plain number.
            Format_Number_Tag(sender)
        End If
    End Sub

    Private Sub Other_Fields_Numeric_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        Txt_Vl_Comprimento.GotFocus, Txt_Vl_Comprimento_Extra.GotFocus, Txt_S_Nox.GotFocus, Txt_S_Noy.GotFocus, _
        Txt_F_Nox.GotFocus, Txt_F_Noy.GotFocus, _
        Txt_Vl_Total_Kg_Fase.GotFocus, Txt_Vl_Total_Kg_Neutro.GotFocus, Txt_Vl_Total_Comprimento.GotFocus
        If ibln_control_search Then
            ' On entry the shown text is turned back into a Double. Non-numeric text becomes 0, so
            ' "abc" shows as "0" before it is selected.
            sender.Text = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.text, 0))
            sender.SelectAll()
        End If

    End Sub

    Private Sub Other_Fields_Numeric_Transfer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
         Txt_S_Nox.KeyDown, Txt_S_Noy.KeyDown, _
         Txt_F_Nox.KeyDown, Txt_F_Noy.KeyDown
        Dim str_text As String = String.Empty
        ' The modifier must be exactly Control, so Ctrl+Shift+V or Ctrl+Alt+C do not match.
        If e.Modifiers = Keys.Control Then
            If e.KeyCode = Keys.V Then
                If Clipboard.ContainsText() Then
                    str_text = Clipboard.GetText()
                    ' Clipboard text is written into the box only when IsNumeric accepts it. Any
                    ' other text is ignored.
                    If IsNumeric(str_text) Then
                        sender.Text = str_text
                    End If
                End If
            ElseIf e.KeyCode = Keys.C Then
                ' The length check avoids calling Clipboard.SetText with an empty string, which
                ' that method rejects with an exception.
                If sender.Text.ToString.Length > 0 Then Clipboard.SetText(sender.Text)
            End If
        End If
    End Sub


#Region "Eventos Regras de Negócio"
    Private Sub Txt_Rule_TextChanged(sender As Object, e As System.EventArgs) Handles Txt_Id_Alimentador.TextChanged, _
        Txt_Id_Subestacao.TextChanged
        If ibln_control_search Then
            ' The control name is mapped to a table name, and only the substation case has a rule.
            Dim str_name_table As String = Normalize_Table_Name(sender.Name.ToString)
            Select Case str_name_table
                Case CO_Table_Subestacao
                    ' A new substation resets the feeder id to 0, so a feeder tied to the earlier
                    ' substation is not kept.
                    Txt_Id_Alimentador.Text = 0 ' E obrigatório preenchê-lo
            End Select
        End If
    End Sub

    Private Sub Txt_Id_Tipo_Fase_Conexao_TextChanged(sender As Object, e As System.EventArgs) Handles Txt_Id_Tipo_Fase_Conexao.TextChanged
        If ibln_control_search Then
            ' Wire and phase counts are recomputed from the connection type before the pole lookup
            ' below.
            Self_Number_Phases_Strip()
            With sender
                ' Only a positive numeric id triggers the lookup. Empty, zero or non-numeric text
                ' leaves the dependent fields as they are.
                If CLng(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then
                    ' Reads the qt_fases column of the connection-type row whose id matches, with
                    ' 0 as the default. For text "3" the filter is "id = 3".
                    Txt_Id_Tipo_Fases_Polos.Text = Get_Value_Field_Table("qt_fases", CO_Table_Tipo_Fase_Conexao, "id = " + CStr(CLng(sender.Text)), 0, Clas_Main.Integracao.BD_Falcon, False, False)
                    ' Fills the controls tied to Txt_Id_Tipo_Fases_Polos from the id just written.
                    Fill_Fields_Value_Default(Txt_Id_Tipo_Fases_Polos, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fases_Polos.Name, True, "", True, True, False, False, ""), Nothing, "")
                End If
            End With
        End If
    End Sub


    Private Sub Txt_Self_Text_Map_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        Txt_Sg_Tipo_Fase_Conexao.TextChanged, _
        Txt_Sg_Segmento_Condutor.TextChanged, _
        Txt_Vl_Comprimento.TextChanged, Txt_Vl_Total_Comprimento.TextChanged, _
        Txt_X1.TextChanged, Txt_X2.TextChanged, Txt_X3.TextChanged
        If ibln_control_search Then
            ' Each part of the map text feeds Self_Text_Map. That includes
            ' Txt_Vl_Total_Comprimento, which the conversion handler below writes.
            Self_Text_Map()
        End If
    End Sub

    Private Sub Txt_Self_Acronym_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        Txt_Sg_Segmento_Condutor.TextChanged, _
        Txt_Sg_Tipo_Fase_Conexao.TextChanged, _
        Txt_Sg_Tipo_Jumper_Segmento.TextChanged, _
        Txt_Sg_Tipo_Natureza_Segmento.TextChanged, _
        Txt_Sg_Proprietario.TextChanged, _
        Txt_Sg_Tipo_Trecho_Segmento.TextChanged
        If ibln_control_search Then
            ' Self_Acronym writes nothing until all six acronym parts are non-blank.
            Self_Acronym()
        End If
    End Sub

    Private Sub Txt_Self_Description_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        Txt_Ds_Tipo_Fase_Conexao.TextChanged, _
       Txt_Ds_Segmento_Condutor.TextChanged, _
        Txt_Ds_Tipo_Jumper_Segmento.TextChanged, _
        Txt_Ds_Tipo_Natureza_Segmento.TextChanged, _
        Txt_Ds_Proprietario.TextChanged, _
        Txt_Ds_Tipo_Trecho_Segmento.TextChanged
        If ibln_control_search Then
            Self_Description()
        End If
    End Sub
 
    Private Sub Txt_Vl_Factor_Conversion_TextChanged(sender As Object, e As System.EventArgs) Handles _
        Txt_Vl_Comprimento.TextChanged, _
        Txt_Id_Segmento_Condutor.TextChanged, _
        Txt_Qt_Fios.TextChanged, Txt_Qt_Fases.TextChanged

        ' Runs when the length, conductor id, wire count or phase count changes. The two
        ' conversion-factor boxes are read here, but their own changes do not start it.
        If ibln_control_search Then
            ' Each input that fails IsNumeric is passed as 0, so an empty phase count gives the
            ' helper a zero quantity instead of text.
            Txt_Vl_Total_Kg_Fase.Text = _
                Get_Kilo_Conductor_Phase(IIf(IsNumeric(Txt_Id_Segmento_Condutor.Text), Txt_Id_Segmento_Condutor.Text, 0), _
                                         IIf(IsNumeric(Txt_Qt_Fases.Text), Txt_Qt_Fases.Text, 0), _
                                         IIf(IsNumeric(Txt_Vl_Fator_Conversao_Fase.Text), Txt_Vl_Fator_Conversao_Fase.Text, 0), _
                                         IIf(IsNumeric(Txt_Vl_Comprimento.Text), Txt_Vl_Comprimento.Text, 0))
            ' These boxes are filled from code and may never get or lose focus, so they are
            ' formatted right after each write.
            Format_Number_Tag(Txt_Vl_Total_Kg_Fase)
            Txt_Vl_Total_Kg_Neutro.Text = _
                Get_Kilo_Conductor_Neutral(IIf(IsNumeric(Txt_Id_Segmento_Condutor.Text), Txt_Id_Segmento_Condutor.Text, 0), _
                                         IIf(IsNumeric(Txt_Vl_Fator_Conversao_Neutro.Text), Txt_Vl_Fator_Conversao_Neutro.Text, 0), _
                                         IIf(IsNumeric(Txt_Vl_Comprimento.Text), Txt_Vl_Comprimento.Text, 0))
            Format_Number_Tag(Txt_Vl_Total_Kg_Neutro)
            ' The total length also uses the wire count. The two weight calls above do not use it.
            Txt_Vl_Total_Comprimento.Text = _
            Get_Total_Length(IIf(IsNumeric(Txt_Id_Segmento_Condutor.Text), Txt_Id_Segmento_Condutor.Text, 0), _
                             IIf(IsNumeric(Txt_Qt_Fios.Text), Txt_Qt_Fios.Text, 0), _
                             IIf(IsNumeric(Txt_Qt_Fases.Text), Txt_Qt_Fases.Text, 0), _
                             IIf(IsNumeric(Txt_Vl_Comprimento.Text), Txt_Vl_Comprimento.Text, 0))
            Format_Number_Tag(Txt_Vl_Total_Comprimento)
        End If
    End Sub
#End Region

    Private Sub Txt_Rule_X_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles Txt_X1.KeyPress, Txt_X2.KeyPress, Txt_X3.KeyPress
        ' Character_Phase_Only_Valid_KeyPress gets only the event args, so it filters keys through
        ' e for X1 to X3.
        Character_Phase_Only_Valid_KeyPress(e)
    End Sub

    Private Sub Dtp_Dt_Instalacao_LostFocus(sender As Object, e As System.EventArgs) Handles Dtp_Dt_Instalacao.LostFocus
        ' Only while creating a new record is the installation date copied into the immobilization
        ' date.
        If ibln_ctrl_new Then
            ' The auto-advance handler is detached before Value is set, so the copy does not send
            ' a {Right} keystroke. AddHandler then restores a single subscription.
            RemoveHandler Dtp_Dt_Imobilizacao.ValueChanged, AddressOf DateTimePicker_MudaFoco_Automatico_ValueChanged
            Dtp_Dt_Imobilizacao.Value = Dtp_Dt_Instalacao.Value
            AddHandler Dtp_Dt_Imobilizacao.ValueChanged, AddressOf DateTimePicker_MudaFoco_Automatico_ValueChanged
        End If
    End Sub

    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(sender As Object, e As System.EventArgs) Handles Dtp_Dt_Instalacao.ValueChanged, _
        Dtp_Dt_Desativacao.ValueChanged, Dtp_Dt_Imobilizacao.ValueChanged, Dtp_Dt_Retirado.ValueChanged, _
        Dtp_Dt_Alteracao.ValueChanged
        If ibln_control_search Then
            ' After each date change the caret moves to the next date part, so typing the day
            ' moves on to the month.
            SendKeys.Send("{Right}")
        End If

    End Sub

    Private Sub Txt_Id_Region_Type_Install_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Regiao.TextChanged

        If ibln_control_search Then
            With sender
                ' Text that is non-numeric, zero or negative leaves the installation type
                ' unchanged.
                If IsNumeric(.Text) Then
                    If CDbl(.Text) > 0 Then
                        ' The installation-type id comes from a rule keyed by this form's table
                        ' and the region id. The fields tied to that id are then filled.
                        Txt_Id_Tipo_Instalacao.Text = Get_Id_Rule_Region_Type_Install(istr_table_name, CDbl(.Text))
                        Fill_Fields_Value_Default(Txt_Id_Tipo_Instalacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Instalacao.Name, True, "", True, True, True, False, Txt_Id_Tipo_Instalacao.Name), Nothing, "")
                    End If
                End If
            End With
        End If

    End Sub

#Region "Controle Banco"

#Region "Controles"
    ''' <summary>
    ''' <para>Data de Criação: 04/11/2013</para>
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        ' The branches below treat 1 as a record loaded and 0 as no record found. Any value below
        ' 0, including this initial -1, skips the toolbar reset.
        Dim int_return As Integer = -1
        ' Handlers are off while Search fills the controls. Otherwise loading a substation id
        ' would fire the rule that sets the loaded feeder id to 0.
        ibln_control_search = False

        ' A non-blank istr_view_name is searched in place of istr_table_name. istr_criterion_owner
        ' limits the search.
        int_return = Search(Me, ictrl_Fields_Control_Search, _
                            IIf(istr_view_name.Trim.Length = 0, istr_table_name, istr_view_name), _
                            Id, istr_criterion_owner, Navigate_Type, "", False)

        If int_return > -1 Then
            If int_return = 1 Then
                ' The loaded id is stored in idbl_ctrl_ids, and non-numeric text gives 0.
                idbl_ctrl_ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
                ' The handlers are still off, so the derived fields are rebuilt here. Phase and
                ' wire counts come first, then acronym, description and map text.
                Self_Number_Phases_Strip()
                Self_Acronym()
                Self_Description()
                Self_Text_Map()
                ' Carrega os Condutores da Fase
                Localizar_Dados_Segmento_Condutor()
            ElseIf int_return = 0 Then
                ' When nothing is found, an editable id box is reset to 0 and focused so another
                ' id can be entered.
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            ' The toolbar is reset for the Localizar state whenever Search returned 0 or 1.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, 1)

        End If

        If istr_criterion_owner.Trim.Length > 0 Then
            ' Impede a troca de id´s em edição
            Txt_Id.Enabled = False
        End If
        ' Handlers come back on only after every load step. Then the form leaves new-record mode
        ' and locks both dates, which also stops the installation-to-immobilization copy.
        ibln_control_search = True
        ibln_ctrl_new = False
        Dtp_Dt_Instalacao.Enabled = False
        Dtp_Dt_Imobilizacao.Enabled = False
    End Sub
#End Region

#Region "Sub Tabela"
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        ' Table_Name may carry backtick quoting. It is stripped to resolve the form's controls,
        ' while the id box name keeps the raw value.
        Search_Sub_Table_Default(Id, Table_Name, _
                                 Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, True, False, CO_TextBox_Id + "_" + Table_Name), _
                                 "", CO_Navigate_Broad, "", "", Nothing)

        ' After the conductor-segment sub-table loads, the conductor details tab is refreshed as
        ' well.
        If Table_Name.Replace("`", "") = CO_Table_Segmento_Condutor Then
            'Carrega os Condutores da Fase
            Localizar_Dados_Segmento_Condutor()
        End If
    End Sub

    Private Sub Localizar_Dados_Segmento_Condutor()
        ' Runs only for a numeric id. For text "12" the filter is "`id` = 12", and the result
        ' fills the controls of the conductor tab.
        If IsNumeric(Txt_Id_Segmento_Condutor.Text) Then
            Search_Sub_Table(Me, Get_Fields_Control(Tcl_Dados_Tpg_Condutores, CO_Table_Segmento_Condutor, SS_All, "", False), CO_Table_Segmento_Condutor, "`id` = " + CStr(Convert.ToDouble(Txt_Id_Segmento_Condutor.Text)), "")
        End If
    End Sub

#End Region
#End Region

#Region "Controle Interface"

    ''' <summary>
    ''' <para>Data de Criação: 04/11/2013</para>
    ''' <para>Objetivo: Ação responsável por localizar registro no banco de dados.</para>
    ''' </summary>
    Public Sub Localizar_Segmento_Media_Tensao_Old(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim int_return As Integer = -1

        ibln_control_search = False

        ' With a zero or negative Id, Search is not called. int_return stays -1, and the only
        ' effect is turning the handlers back on.
        If Id > 0 Then
            int_return = Search(Me, ictrl_Fields_Control_Search, IIf(istr_view_name.Trim.Length = 0, istr_table_name, istr_view_name), _
                                Id, "", Navigate_Type, "", False)
        End If

        If int_return > -1 Then
            ' Unlike Localizar, this method leaves a not-found result alone. It does not touch
            ' idbl_ctrl_ids, the toolbar, the id box or the date pickers.
            If int_return = 1 Then
                Self_Number_Phases_Strip()
                Self_Acronym()
                Self_Description()
                Self_Text_Map()
                ' Carrega os Condutores da Fase
                Localizar_Dados_Segmento_Condutor()
            End If
        End If

        ibln_control_search = True

    End Sub
#End Region


    Private Sub Self_Text_Map()

        ' Builds id "." X1X2X3, adds "N" if the connection acronym contains N, then "-" with the
        ' conductor acronym and both lengths in parentheses. With id 15, X parts "A","B","",
        ' acronym "ABN" and conductor "CA2", it starts "15.ABN-CA2(", then the lengths from
        ' Set_Double_MySql, each followed by "m".
        Txt_Texto.Text = _
        CStr(Txt_Id.Text + "." + _
        Txt_X1.Text.Trim + Txt_X2.Text.Trim + Txt_X3.Text.Trim & _
        IIf(InStr(Txt_Sg_Tipo_Fase_Conexao.Text, "N") > 0, "N", "") & _
        "-" & Txt_Sg_Segmento_Condutor.Text.Trim & "(" & _
        Set_Double_MySql(CDbl(IIf(IsNumeric(Txt_Vl_Comprimento.Text), Txt_Vl_Comprimento.Text, 0))) & "m - " & _
        Set_Double_MySql(CDbl(IIf(IsNumeric(Txt_Vl_Total_Comprimento.Text), Txt_Vl_Total_Comprimento.Text, 0))) & "m)")
        ' Update repaints the box at once, even while other handlers are still running.
        Txt_Texto.Update()

    End Sub

    Private Sub Self_Acronym()
        ' All six parts must be non-blank, or the previous Txt_Sigla stays. The parts are joined
        ' untrimmed, for example "T.N.J.P.ABC-CA2".
        If Txt_Sg_Tipo_Trecho_Segmento.Text.Trim.Length > 0 And Txt_Sg_Tipo_Natureza_Segmento.Text.Trim.Length > 0 And _
            Txt_Sg_Tipo_Jumper_Segmento.Text.Trim.Length > 0 And Txt_Sg_Proprietario.Text.Trim.Length > 0 And _
            Txt_Sg_Tipo_Fase_Conexao.Text.Trim.Length > 0 And _
            Txt_Sg_Segmento_Condutor.Text.Trim.Length > 0 Then
            Txt_Sigla.Text = _
                Txt_Sg_Tipo_Trecho_Segmento.Text + "." + _
                Txt_Sg_Tipo_Natureza_Segmento.Text + "." + _
                Txt_Sg_Tipo_Jumper_Segmento.Text + "." + Txt_Sg_Proprietario.Text + "." + _
                Txt_Sg_Tipo_Fase_Conexao.Text + "-" + _
                Txt_Sg_Segmento_Condutor.Text
            Txt_Sigla.Update()
        End If
    End Sub


    Private Sub Self_Description()
        ' Same rule as Self_Acronym, but the six descriptions are joined with " / ". If any
        ' description is blank, the current Txt_Descricao is kept.
        If Txt_Ds_Tipo_Trecho_Segmento.Text.Trim.Length > 0 And Txt_Ds_Tipo_Natureza_Segmento.Text.Trim.Length > 0 And _
            Txt_Ds_Tipo_Jumper_Segmento.Text.Trim.Length > 0 And Txt_Ds_Proprietario.Text.Trim.Length > 0 And _
            Txt_Ds_Tipo_Fase_Conexao.Text.Trim.Length > 0 And Txt_Ds_Segmento_Condutor.Text.Trim.Length > 0 Then
            Txt_Descricao.Text = _
                Txt_Ds_Tipo_Trecho_Segmento.Text + " / " + _
                Txt_Ds_Tipo_Natureza_Segmento.Text + " / " + _
                Txt_Ds_Tipo_Jumper_Segmento.Text + " / " + Txt_Ds_Proprietario.Text + " / " + _
                Txt_Ds_Tipo_Fase_Conexao.Text + " / " + Txt_Ds_Segmento_Condutor.Text
            Txt_Descricao.Update()
        End If
    End Sub

    Private Sub Self_Number_Phases_Strip()
        ' A non-numeric connection-type id counts as 0 and skips the update. The helpers receive
        ' the text box itself, not its value.
        If IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao.Text), Txt_Id_Tipo_Fase_Conexao.Text, 0) > 0 Then
            Txt_Qt_Fios.Text = Get_Number_Strip(Txt_Id_Tipo_Fase_Conexao)
            Txt_Qt_Fases.Text = Get_Number_Phases(Txt_Id_Tipo_Fase_Conexao)
        End If
    End Sub


End Class
