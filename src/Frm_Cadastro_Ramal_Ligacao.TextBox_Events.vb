' Handles the text box and date picker events of the ramal ligação registration form: digit and
' decimal filtering, select-on-focus, F3 searches, and recalculation of derived fields. The focus,
' date and text-change handlers do their main work only while ibln_control_search is True, so code
' that loads the form with the flag off does not start cascades. Id boxes store their value in
' idbl_Ctrl_Ids on GotFocus, and Txt_Id compares against it on LostFocus to decide whether to call
' Localizar. Edits to phase connection type, region, segment, quantities and length write into
' other boxes through the Self_* helpers and the totals handler, and those boxes' own TextChanged
' handlers may then run in turn.
#Region "Imports"

Imports Falcon_Sup.Cls_Core
Imports Falcon_Sup.Cls_Errors
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Clas_Objetos

#End Region

Partial Public Class Frm_Cadastro_Ramal_Ligacao
    Inherits System.Windows.Forms.Form

#Region "Global Vars Form"

    ' Control event all controls
    ' Control cod found
    ' Control search
    ' Table Name

#End Region

#Region "Search - Id"

    ''' <summary>
    ''' Calls Localizar only when the text is a positive number that differs from the value saved
    ''' when the box got focus. For example, focus on "12", type "15" and leave: Localizar("15")
    ''' runs. Leave with "12" unchanged and nothing happens.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Call Localizar(sender.Text)
                End If
            Else
                ' Only blank text is reset to "0". Non-numeric or non-positive text is left as
                ' typed.
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by Txt_Id and every sub-table id box. SelectAll lets typing replace the whole id.
    ''' idbl_Ctrl_Ids is one field for all of these boxes, so it holds the value of whichever box
    ''' last got focus, with 0 for non-numeric text. Txt_Id_LostFocus compares against it.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus,
        Txt_Id_Tipo_Fase_Conexao.GotFocus, Txt_Id_Regiao.GotFocus, Txt_Id_Proprietario.GotFocus, Txt_Id_Situacao_Ramal_Ligacao.GotFocus, Txt_Id_Condutor_Material_Neutro.GotFocus, Txt_Id_Condutor_Material_Fase_3.GotFocus, Txt_Id_Condutor_Material_Fase_2.GotFocus, Txt_Id_Condutor_Material_Fase_1.GotFocus, Txt_Id_Condutor_Isolacao_Neutro.GotFocus, Txt_Id_Condutor_Isolacao_Fase_3.GotFocus, Txt_Id_Condutor_Isolacao_Fase_2.GotFocus, Txt_Id_Condutor_Isolacao_Fase_1.GotFocus, Txt_Id_Condutor_Bitola_Neutro.GotFocus, Txt_Id_Condutor_Bitola_Fase_3.GotFocus, Txt_Id_Condutor_Bitola_Fase_2.GotFocus, Txt_Id_Condutor_Bitola_Fase_1.GotFocus, Txt_Id_Segmento_Condutor.GotFocus, Txt_Id_Un_Transformador.GotFocus,
        Txt_Id_Distribuidora.GotFocus, Txt_Id_Subestacao.GotFocus, Txt_Id_Alimentador.GotFocus, Txt_Id_Conjunto_Eletrico.GotFocus, Txt_Id_Ponto_Notavel_1.GotFocus,
        Txt_Id_Ponto_Notavel_2.GotFocus, Txt_Id_Tipo_Fases_Polos.GotFocus, Txt_Id_Tipo_Instalacao.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    ''' <summary>
    ''' Passes each typed character to Integer_Only. The quantity boxes Txt_Qt_Fases and Txt_Qt_Fios
    ''' share this filter with the id boxes.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress,
        Txt_Id_Tipo_Fase_Conexao.KeyPress, Txt_Id_Regiao.KeyPress, Txt_Id_Proprietario.KeyPress, Txt_Id_Situacao_Ramal_Ligacao.KeyPress, Txt_Id_Condutor_Material_Neutro.KeyPress, Txt_Id_Condutor_Material_Fase_3.KeyPress, Txt_Id_Condutor_Material_Fase_2.KeyPress, Txt_Id_Condutor_Material_Fase_1.KeyPress, Txt_Id_Condutor_Isolacao_Neutro.KeyPress, Txt_Id_Condutor_Isolacao_Fase_3.KeyPress, Txt_Id_Condutor_Isolacao_Fase_2.KeyPress, Txt_Id_Condutor_Isolacao_Fase_1.KeyPress, Txt_Id_Condutor_Bitola_Neutro.KeyPress, Txt_Id_Condutor_Bitola_Fase_3.KeyPress, Txt_Id_Condutor_Bitola_Fase_2.KeyPress, Txt_Id_Condutor_Bitola_Fase_1.KeyPress, Txt_Id_Segmento_Condutor.KeyPress, Txt_Id_Un_Transformador.KeyPress,
        Txt_Id_Distribuidora.KeyPress, Txt_Id_Subestacao.KeyPress, Txt_Id_Alimentador.KeyPress, Txt_Id_Conjunto_Eletrico.KeyPress, Txt_Id_Ponto_Notavel_1.KeyPress,
        Txt_Id_Ponto_Notavel_2.KeyPress, Txt_Id_Tipo_Fases_Polos.KeyPress, Txt_Id_Tipo_Instalacao.KeyPress, Txt_Qt_Fases.KeyPress, Txt_Qt_Fios.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    ''' <summary>
    ''' On F3, builds the search button's name by swapping CO_TextBox_Id for CO_Button_Search in the
    ''' box's name. It then finds that button anywhere in the form's control tree and calls the
    ''' search method named by CO_Method_Button_Search_Sub_Tables. If no control matches, Nothing is
    ''' passed as the button.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id_Tipo_Fase_Conexao.KeyDown,
        Txt_Id_Regiao.KeyDown, Txt_Id_Proprietario.KeyDown, Txt_Id_Situacao_Ramal_Ligacao.KeyDown, Txt_Id_Condutor_Material_Neutro.KeyDown, Txt_Id_Condutor_Material_Fase_3.KeyDown, Txt_Id_Condutor_Material_Fase_2.KeyDown, Txt_Id_Condutor_Material_Fase_1.KeyDown, Txt_Id_Condutor_Isolacao_Neutro.KeyDown, Txt_Id_Condutor_Isolacao_Fase_3.KeyDown, Txt_Id_Condutor_Isolacao_Fase_2.KeyDown, Txt_Id_Condutor_Isolacao_Fase_1.KeyDown, Txt_Id_Condutor_Bitola_Neutro.KeyDown, Txt_Id_Condutor_Bitola_Fase_3.KeyDown, Txt_Id_Condutor_Bitola_Fase_2.KeyDown, Txt_Id_Condutor_Bitola_Fase_1.KeyDown, Txt_Id_Segmento_Condutor.KeyDown, Txt_Id_Un_Transformador.KeyDown,
        Txt_Id_Distribuidora.KeyDown, Txt_Id_Subestacao.KeyDown, Txt_Id_Alimentador.KeyDown, Txt_Id_Conjunto_Eletrico.KeyDown, Txt_Id_Ponto_Notavel_1.KeyDown,
        Txt_Id_Ponto_Notavel_2.KeyDown, Txt_Id_Tipo_Fases_Polos.KeyDown, Txt_Id_Tipo_Instalacao.KeyDown

        Dim objButton_Local As Button = Nothing
        If e.KeyCode = Keys.F3 Then
            ' Keeps the F3 key from being processed further as input to the text box.
            e.SuppressKeyPress = True

            Dim ctrlBotoes() As Control = Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)

            ' If several controls share the name, the last one found is the one passed on.
            For Each objButton As Button In ctrlBotoes
                If TypeOf objButton Is Button Then
                    objButton_Local = objButton
                End If
            Next
            ' CallByName resolves the method by its string name at run time. Renaming that method
            ' breaks this call only when F3 is pressed, not at compile time.
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, objButton_Local, e)

        End If
    End Sub

#End Region

#Region "Search - Others Fields"

    ''' <summary>
    ''' F3 in the main id box reuses the toolbar's Localizar button, so it runs the same handler as
    ''' clicking it.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus, Txt_Qt_Fases.GotFocus, Txt_Qt_Fios.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Get_First_ToUpper rewrites the description each time the box is left.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString)
        End If
    End Sub

    ''' <summary>
    ''' A new phase connection id refreshes Txt_Qt_Fios and Txt_Qt_Fases. Those writes in turn raise
    ''' the totals recalculation in Txt_Vl_Factor_Conversion_TextChanged.
    ''' </summary>
    Private Sub Txt_Id_Tipo_Fase_Conexao_TextChanged(sender As Object, e As System.EventArgs) Handles Txt_Id_Tipo_Fase_Conexao.TextChanged
        If ibln_control_search Then
            Self_Number_Phases_Strip()
        End If
    End Sub

    Private Sub Other_Fields_Numeric_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Vl_Comprimento.KeyPress,
        Txt_S_Nox.KeyPress, Txt_S_Noy.KeyPress, Txt_F_Nox.KeyPress,
        Txt_F_Noy.KeyPress, Txt_Vl_Total_Kg_Fase.KeyPress, Txt_Vl_Total_Comprimento.KeyPress, Txt_Vl_Total_Kg_Neutro.KeyPress
        ' Decimal_Only receives both the box and the key event args.
        Decimal_Only(sender, e)
    End Sub

    Private Sub Other_Fields_Numeric_LostFocus(sender As Object, e As System.EventArgs) Handles _
        Txt_Vl_Comprimento.LostFocus, Txt_S_Nox.LostFocus, Txt_S_Noy.LostFocus, Txt_F_Nox.LostFocus,
        Txt_F_Noy.LostFocus, Txt_Vl_Total_Kg_Fase.LostFocus, Txt_Vl_Total_Comprimento.LostFocus, Txt_Vl_Total_Kg_Neutro.LostFocus
        If ibln_control_search Then
            ' Formatting is applied only on leaving the box, so the user edits the plain number.
            Format_Number_Tag(CType(sender, TextBox))
        End If
    End Sub

    Private Sub Other_Fields_Numeric_GotFocus(sender As Object, e As System.EventArgs) Handles _
       Txt_Vl_Comprimento.GotFocus, Txt_S_Nox.GotFocus, Txt_S_Noy.GotFocus, Txt_F_Nox.GotFocus, Txt_F_Noy.GotFocus,
        Txt_Vl_Total_Kg_Fase.GotFocus, Txt_Vl_Total_Comprimento.GotFocus, Txt_Vl_Total_Kg_Neutro.GotFocus
        If ibln_control_search Then
            ' Converts any formatted text back to a plain Double for editing, with non-numeric
            ' text becoming 0. The Double is turned back into text using the current culture.
            sender.Text = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Cascades clears down the hierarchy. A new subestação sets the alimentador to 0. Because
    ''' Txt_Id_Alimentador is also handled here, that change clears Txt_Id_Un_Transformador too.
    ''' TextChanged fires only when the text really changes, so if the alimentador is already "0"
    ''' the transformer id is kept.
    ''' </summary>
    Private Sub Txt_Rule_TextChanged(sender As Object, e As System.EventArgs) Handles Txt_Id_Subestacao.TextChanged, Txt_Id_Alimentador.TextChanged

        If ibln_control_search Then
            ' Normalize_Table_Name maps the sender's control name to a value comparable with the
            ' table name constants.
            Dim _Name As String = Normalize_Table_Name(sender.Name.ToString)
            If _Name = CO_Table_Subestacao Then
                Txt_Id_Alimentador.Text = 0
            ElseIf _Name = CO_Table_Alimentador Then
                Txt_Id_Un_Transformador.Text = 0
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the sigla whenever any of the three component siglas changes. For the phase
    ''' connection sigla only, it also reads qt_fases for the current phase connection id from that
    ''' table. The result goes into Txt_Id_Tipo_Fases_Polos, and Fill_Fields_Value_Default then
    ''' fills that sub-table's display fields.
    ''' </summary>
    Private Sub Txt_Sg_Self_TextChanged(sender As Object, e As System.EventArgs) Handles Txt_Sg_Tipo_Fase_Conexao.TextChanged, Txt_Sg_Proprietario.TextChanged,
        Txt_Sg_Segmento_Condutor.TextChanged
        If ibln_control_search Then
            Self_Acronomy()
            If sender.Name.ToString.ToLower.Contains(CO_Table_Tipo_Fase_Conexao.ToLower) Then
                Dim lng_Id_Tipo_Fase_Conexao As Long = 0
                ' TryParse leaves 0 for non-numeric text, so the lookup then uses "id = 0".
                ' Because the id is a Long, only a number ever goes into the filter text.
                Long.TryParse(Txt_Id_Tipo_Fase_Conexao.Text.Trim, lng_Id_Tipo_Fase_Conexao)
                Txt_Id_Tipo_Fases_Polos.Text = Get_Value_Field_Table("qt_fases", CO_Table_Tipo_Fase_Conexao, "id = " & lng_Id_Tipo_Fase_Conexao, 0, Integracao.BD_Falcon)
                Fill_Fields_Value_Default(Txt_Id_Tipo_Fases_Polos, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fases_Polos.Name, True, "", True, True, False, False, ""))
            End If
        End If
    End Sub

    Private Sub Txt_Ds_Self_TextChanged(sender As Object, e As System.EventArgs) Handles Txt_Ds_Tipo_Fase_Conexao.TextChanged, Txt_Ds_Proprietario.TextChanged,
        Txt_Ds_Segmento_Condutor.TextChanged
        If ibln_control_search Then
            Self_Description()
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the three totals whenever the phase or wire counts, the length or the segment
    ''' change. Each non-numeric input is passed as 0. Phase kg uses segment, phases, phase
    ''' conversion factor and length. Neutral kg uses segment, neutral factor and length. Total
    ''' length uses segment, wires, phases and length. Editing the conversion factor boxes does not
    ''' trigger this handler.
    ''' </summary>
    Private Sub Txt_Vl_Factor_Conversion_TextChanged(sender As Object, e As System.EventArgs) Handles Txt_Qt_Fases.TextChanged, Txt_Qt_Fios.TextChanged,
            Txt_Vl_Comprimento.TextChanged, Txt_Id_Segmento_Condutor.TextChanged
        If ibln_control_search Then

            Txt_Vl_Total_Kg_Fase.Text = Get_Kilo_Conductor_Phase(IIf(IsNumeric(Txt_Id_Segmento_Condutor.Text), Txt_Id_Segmento_Condutor.Text, 0),
            IIf(IsNumeric(Txt_Qt_Fases.Text), Txt_Qt_Fases.Text, 0),
            IIf(IsNumeric(Txt_Vl_Fator_Conversao_Fase.Text), Txt_Vl_Fator_Conversao_Fase.Text, 0),
            IIf(IsNumeric(Txt_Vl_Comprimento.Text), Txt_Vl_Comprimento.Text, 0))
            Format_Number_Tag(Txt_Vl_Total_Kg_Fase)

            Txt_Vl_Total_Kg_Neutro.Text = Get_Kilo_Conductor_Neutral(IIf(IsNumeric(Txt_Id_Segmento_Condutor.Text), Txt_Id_Segmento_Condutor.Text, 0),
            IIf(IsNumeric(Txt_Vl_Fator_Conversao_Neutro.Text), Txt_Vl_Fator_Conversao_Neutro.Text, 0),
            IIf(IsNumeric(Txt_Vl_Comprimento.Text), Txt_Vl_Comprimento.Text, 0))
            Format_Number_Tag(Txt_Vl_Total_Kg_Neutro)

            Txt_Vl_Total_Comprimento.Text = Get_Total_Length(IIf(IsNumeric(Txt_Id_Segmento_Condutor.Text), Txt_Id_Segmento_Condutor.Text, 0),
            IIf(IsNumeric(Txt_Qt_Fios.Text), Txt_Qt_Fios.Text, 0),
            IIf(IsNumeric(Txt_Qt_Fases.Text), Txt_Qt_Fases.Text, 0),
            IIf(IsNumeric(Txt_Vl_Comprimento.Text), Txt_Vl_Comprimento.Text, 0))
            Format_Number_Tag(Txt_Vl_Total_Comprimento)

        End If

        ' Runs whatever the value of ibln_control_search. A zero or non-numeric length always
        ' leaves the total length at a formatted "0".
        If CDbl(IIf(IsNumeric(Txt_Vl_Comprimento.Text), Txt_Vl_Comprimento.Text, 0)) = 0 Then
            Txt_Vl_Total_Comprimento.Text = "0"
            Format_Number_Tag(Txt_Vl_Total_Comprimento)
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+V replaces the whole coordinate text with the clipboard text only when that text is
    ''' numeric. Ctrl+C copies the whole box when it is not empty. The pasted text does not pass
    ''' through the per-key Decimal_Only filter.
    ''' </summary>
    Private Sub Other_Fields_Numeric_Transfer_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles _
        Txt_S_Nox.KeyDown, Txt_S_Noy.KeyDown, Txt_F_Nox.KeyDown, Txt_F_Noy.KeyDown
        Dim _Textdp As String = String.Empty
        If e.Modifiers = Keys.Control Then
            If e.KeyCode = Keys.V Then
                If Clipboard.ContainsText Then
                    _Textdp = Clipboard.GetText()
                    If IsNumeric(_Textdp) Then
                        sender.Text = _Textdp
                    End If
                End If
            ElseIf e.KeyCode = Keys.C Then
                If sender.Text.ToString.Length > 0 Then Clipboard.SetText(sender.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' For a new record, leaving the installation date copies it into the immobilization date. The
    ''' ValueChanged handler is detached around the assignment, so the copy does not send a {Right}
    ''' keystroke to the focused control.
    ''' </summary>
    Private Sub Dtp_Dt_Instalacao_LostFocus(sender As Object, e As System.EventArgs) Handles Dtp_Dt_Instalacao.LostFocus
        If ibln_ctrl_new And ibln_control_search Then
            RemoveHandler Dtp_Dt_Imobilizacao.ValueChanged, AddressOf DateTimePicker_MudaFoco_Automatico_ValueChanged
            Dtp_Dt_Imobilizacao.Value = Dtp_Dt_Instalacao.Value
            AddHandler Dtp_Dt_Imobilizacao.ValueChanged, AddressOf DateTimePicker_MudaFoco_Automatico_ValueChanged
        End If
    End Sub

    ''' <summary>
    ''' SendKeys goes to whichever control has focus when it is sent.
    ''' </summary>
    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(sender As Object, e As System.EventArgs) Handles Dtp_Dt_Instalacao.ValueChanged,
        Dtp_Dt_Desativacao.ValueChanged, Dtp_Dt_Retirado.ValueChanged, Dtp_Dt_Imobilizacao.ValueChanged
        If ibln_control_search Then
            ' Moves the picker to its next date part after each change. Setting Value in code to a
            ' different date also raises ValueChanged; the copy into Dtp_Dt_Imobilizacao detaches
            ' this handler while it runs.
            SendKeys.Send("{Right}")
        End If
    End Sub

    ''' <summary>
    ''' A positive region id looks up the installation type rule for this form's table
    ''' (istr_Table_Name) and that region. It sets Txt_Id_Tipo_Instalacao and fills its related
    ''' fields. A zero or non-numeric region leaves the installation type unchanged.
    ''' </summary>
    Private Sub Txt_Id_Region_Type_Install_TextChanged(sender As Object, e As System.EventArgs) Handles Txt_Id_Regiao.TextChanged
        If ibln_control_search Then
            With sender
                If IsNumeric(.Text) Then
                    If CDbl(.Text) > 0 Then
                        Txt_Id_Tipo_Instalacao.Text = Get_Id_Rule_Region_Type_Install(istr_Table_Name, .Text)
                        Fill_Fields_Value_Default(Txt_Id_Tipo_Instalacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Instalacao.Name, True, "", True, True, True, False, Txt_Id_Tipo_Instalacao.Name))
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Writes the sigla only when all three parts are non-blank. For example, "AB", "TRI" and "X"
    ''' give "AB-TRI-X". Otherwise Txt_Sigla keeps its previous text.
    ''' </summary>
    Private Sub Self_Acronomy()
        If Txt_Sg_Proprietario.Text.Trim.Length > 0 And Txt_Sg_Tipo_Fase_Conexao.Text.Trim.Length > 0 And Txt_Sg_Segmento_Condutor.Text.Trim.Length > 0 Then
            Txt_Sigla.Text = Txt_Sg_Proprietario.Text + "-" + Txt_Sg_Tipo_Fase_Conexao.Text + "-" + Txt_Sg_Segmento_Condutor.Text
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the description, with a different separator before the segment. For example,
    ''' "Own", "Tri" and "Seg" give "Own-Tri. Seg".
    ''' </summary>
    Private Sub Self_Description()
        If Txt_Ds_Proprietario.Text.Trim.Length > 0 And Txt_Ds_Tipo_Fase_Conexao.Text.Trim.Length > 0 And Txt_Ds_Segmento_Condutor.Text.Trim.Length > 0 Then
            Txt_Descricao.Text = Txt_Ds_Proprietario.Text + "-" + Txt_Ds_Tipo_Fase_Conexao.Text + ". " + Txt_Ds_Segmento_Condutor.Text
        End If
    End Sub

    ''' <summary>
    ''' Wires are written before phases. Each assignment raises
    ''' Txt_Vl_Factor_Conversion_TextChanged, so the totals are computed twice, and only the second
    ''' pass sees both new counts.
    ''' </summary>
    Private Sub Self_Number_Phases_Strip()
        If IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao.Text), Txt_Id_Tipo_Fase_Conexao.Text, 0) > 0 Then
            Txt_Qt_Fios.Text = Get_Number_Strip(Txt_Id_Tipo_Fase_Conexao)
            Txt_Qt_Fases.Text = Get_Number_Phases(Txt_Id_Tipo_Fase_Conexao)
        End If
    End Sub


#End Region


End Class
