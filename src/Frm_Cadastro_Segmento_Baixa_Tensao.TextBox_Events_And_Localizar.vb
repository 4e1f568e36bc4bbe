' Keeps the segment form's derived fields in step with what the user types and with records loaded
' by id. Focus, key-press and text-change handlers format numeric boxes, restrict input, reset
' dependent ids and rebuild the acronym, description, map text, phase and wire counts, weights and
' total length whenever a source box changes. Almost every handler first checks
' ibln_control_search, which Localizar clears while Search fills the boxes and sets again
' afterwards, so a load does not fire the cascade box by box; Localizar then runs the builders
' once itself. ibln_ctrl_new decides whether the installation date is copied into the
' immobilization date.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand

Partial Public Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects the whole text on entry so typing replaces it, but not while a record is being
    ''' loaded.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_X1.GotFocus, Txt_X2.GotFocus, Txt_X3.GotFocus, Txt_Sigla.GotFocus, Txt_Qt_Fases.GotFocus, Txt_Qt_Fios.GotFocus

        If ibln_control_search = True Then
            sender.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Reformats the description through Get_First_ToUpper when the box is left, only outside a
    ''' load.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus

        If ibln_control_search = True Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If

    End Sub

    ''' <summary>
    ''' Every numeric box filters its keystrokes through Decimal_Only with the same arguments, 19
    ''' and 2.
    ''' </summary>
    Private Sub Other_Fields_Numeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Vl_Total_Comprimento.KeyPress, Txt_Vl_Total_Kg_Fase.KeyPress, Txt_Vl_Total_Kg_Neutro.KeyPress, Txt_Vl_Comprimento_Extra.KeyPress, Txt_S_Noy.KeyPress, Txt_S_Nox.KeyPress, Txt_F_Noy.KeyPress, Txt_F_Nox.KeyPress, Txt_Vl_Comprimento.KeyPress

        Decimal_Only(sender, e, 19, 2)

    End Sub

    ''' <summary>
    ''' Formats the value on exit; the GotFocus handler below turns it back into a plain number on
    ''' entry.
    ''' </summary>
    Private Sub Other_Fields_Numeric_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Vl_Total_Comprimento.LostFocus, Txt_Vl_Total_Kg_Fase.LostFocus, Txt_Vl_Total_Kg_Neutro.LostFocus, Txt_Vl_Comprimento_Extra.LostFocus, Txt_S_Noy.LostFocus, Txt_S_Nox.LostFocus, Txt_F_Noy.LostFocus, Txt_F_Nox.LostFocus, Txt_Vl_Comprimento.LostFocus

        If ibln_control_search = True Then
            Format_Number_Tag(sender)
        End If

    End Sub

    Private Sub Other_Fields_Numeric_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Vl_Total_Comprimento.GotFocus, Txt_Vl_Total_Kg_Fase.GotFocus, Txt_Vl_Total_Kg_Neutro.GotFocus, Txt_Vl_Comprimento_Extra.GotFocus, Txt_S_Noy.GotFocus, Txt_S_Nox.GotFocus, Txt_F_Noy.GotFocus, Txt_F_Nox.GotFocus, Txt_Vl_Comprimento.GotFocus

        If ibln_control_search = True Then
            ' A non-numeric or empty box becomes 0 here, because IsNumeric fails and IIf supplies
            ' 0.
            sender.Text = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Own Ctrl+V and Ctrl+C handling for four boxes. Only a modifier state of exactly Control
    ''' matches, so Ctrl+Shift+V or Ctrl+Alt+C is ignored.
    ''' </summary>
    Private Sub Other_Fields_Numeric_Transfer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_F_Noy.KeyDown, Txt_S_Noy.KeyDown, Txt_S_Nox.KeyDown, Txt_F_Nox.KeyDown

        Dim i_clipb As String = String.Empty

        If e.Modifiers = Keys.Control Then
            If e.KeyCode = Keys.V Then

                If Clipboard.ContainsText = True Then

                    i_clipb = Clipboard.GetText

                    ' A paste is accepted only when the whole clipboard text is numeric; otherwise
                    ' the box keeps its current text.
                    If IsNumeric(i_clipb) = True Then
                        sender.Text = i_clipb
                    End If

                End If

            ElseIf e.KeyCode = Keys.C Then

                ' An empty box is not copied, since Clipboard.SetText rejects an empty string.
                If sender.Text.ToString.Length > 0 Then Clipboard.SetText(sender.Text)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Changing an upstream id resets the dependent id to 0: a new substation clears the feeder, a
    ''' new feeder clears the transformer unit. Because clearing Txt_Id_Alimentador raises this
    ''' handler again, a substation change also clears Txt_Id_Un_Transformador.
    ''' </summary>
    Private Sub Txt_Rule_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Subestacao.TextChanged, Txt_Id_Alimentador.TextChanged

        If ibln_control_search = True Then
            Select Case Normalize_Table_Name(sender.Name.ToString)
                Case CO_Table_Subestacao
                    Txt_Id_Alimentador.Text = 0
                Case CO_Table_Alimentador
                    Txt_Id_Un_Transformador.Text = 0
            End Select
        End If

    End Sub

    ''' <summary>
    ''' When the connection type changes, phase and wire counts are recomputed first, then the
    ''' type's qt_fases column is read by id into Txt_Id_Tipo_Fases_Polos and
    ''' Fill_Fields_Value_Default fills the fields linked to that box.
    ''' </summary>
    Private Sub Txt_Id_Tipo_Fase_Conexao_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Fase_Conexao.TextChanged

        If ibln_control_search = True Then

            Self_Number_Phases_Strip()

            With sender
                ' A zero or non-numeric type id skips the lookup, leaving Txt_Id_Tipo_Fases_Polos
                ' as it was.
                If CLng(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then
                    Txt_Id_Tipo_Fases_Polos.Text = Get_Value_Field_Table("qt_fases", CO_Table_Tipo_Fase_Conexao, "id = " & CLng(sender.Text), 0, Integracao.BD_Falcon, False, False)
                    Fill_Fields_Value_Default(Txt_Id_Tipo_Fases_Polos, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fases_Polos.Name, True, "", True, True, False, False, ""), Nothing, "")
                End If
            End With


        End If

    End Sub

    ''' <summary>
    ''' Any box that feeds the map text rebuilds it.
    ''' </summary>
    Private Sub Txt_Self_Text_Map_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sg_Segmento_Condutor.TextChanged, Txt_Sg_Tipo_Fase_Conexao.TextChanged, Txt_Vl_Total_Comprimento.TextChanged, Txt_X1.TextChanged, Txt_X2.TextChanged, Txt_X3.TextChanged, Txt_Vl_Comprimento.TextChanged

        If ibln_control_search = True Then
            Self_Text_Map()
        End If

    End Sub

    ''' <summary>
    ''' Any acronym part rebuilds the segment acronym.
    ''' </summary>
    Private Sub Txt_Self_Acronym_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sg_Proprietario.TextChanged, Txt_Sg_Segmento_Condutor.TextChanged, Txt_Sg_Tipo_Fase_Conexao.TextChanged, Txt_Sg_Tipo_Jumper_Segmento.TextChanged, Txt_Sg_Tipo_Trecho_Segmento.TextChanged, Txt_Sg_Tipo_Natureza_Segmento.TextChanged

        If ibln_control_search = True Then
            Self_Acronym()
        End If

    End Sub

    ''' <summary>
    ''' Any description part rebuilds the segment description.
    ''' </summary>
    Private Sub Txt_Self_Description_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Ds_Proprietario.TextChanged, Txt_Ds_Segmento_Condutor.TextChanged, Txt_Ds_Tipo_Fase_Conexao.TextChanged, Txt_Ds_Tipo_Jumper_Segmento.TextChanged, Txt_Ds_Tipo_Natureza_Segmento.TextChanged, Txt_Ds_Tipo_Trecho_Segmento.TextChanged

        If ibln_control_search = True Then
            Self_Description()
        End If

    End Sub

    ''' <summary>
    ''' Recalculates phase weight, neutral weight and total length whenever length, conductor, phase
    ''' count or wire count changes; each non-numeric input counts as 0. Writing
    ''' Txt_Vl_Total_Comprimento also raises the map-text handler, so the map text follows the new
    ''' total.
    ''' </summary>
    Private Sub Txt_Vl_Factor_Conversion_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Vl_Comprimento.TextChanged, Txt_Id_Segmento_Condutor.TextChanged, Txt_Qt_Fases.TextChanged, Txt_Qt_Fios.TextChanged

        If ibln_control_search = True Then

            Txt_Vl_Total_Kg_Fase.Text = Get_Kilo_Conductor_Phase(CLng(IIf(IsNumeric(Txt_Id_Segmento_Condutor.Text), Txt_Id_Segmento_Condutor.Text, 0)), CInt(IIf(IsNumeric(Txt_Qt_Fases.Text), Txt_Qt_Fases.Text, 0)), CDbl(IIf(IsNumeric(Txt_Vl_Fator_Conversao_Fase.Text), Txt_Vl_Fator_Conversao_Fase.Text, 0)), CDbl(IIf(IsNumeric(Txt_Vl_Comprimento.Text), Txt_Vl_Comprimento.Text, 0)))
            Format_Number_Tag(Txt_Vl_Total_Kg_Fase)

            Txt_Vl_Total_Kg_Neutro.Text = Get_Kilo_Conductor_Neutral(CLng(IIf(IsNumeric(Txt_Id_Segmento_Condutor.Text), Txt_Id_Segmento_Condutor.Text, 0)), CDbl(IIf(IsNumeric(Txt_Vl_Fator_Conversao_Neutro.Text), Txt_Vl_Fator_Conversao_Neutro.Text, 0)), CDbl(IIf(IsNumeric(Txt_Vl_Comprimento.Text), Txt_Vl_Comprimento.Text, 0)))
            Format_Number_Tag(Txt_Vl_Total_Kg_Neutro)

            Txt_Vl_Total_Comprimento.Text = Get_Total_Length(CLng(IIf(IsNumeric(Txt_Id_Segmento_Condutor.Text), Txt_Id_Segmento_Condutor.Text, 0)), CInt(IIf(IsNumeric(Txt_Qt_Fios.Text), Txt_Qt_Fios.Text, 0)), CInt(IIf(IsNumeric(Txt_Qt_Fases.Text), Txt_Qt_Fases.Text, 0)), CDbl(IIf(IsNumeric(Txt_Vl_Comprimento.Text), Txt_Vl_Comprimento.Text, 0)))
            Format_Number_Tag(Txt_Vl_Total_Comprimento)
        End If

    End Sub

    Private Sub Txt_Rule_X_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_X3.KeyPress, Txt_X2.KeyPress, Txt_X1.KeyPress

        ' The three X boxes accept only the keys Character_Phase_Only_Valid_KeyPress lets through.
        Character_Phase_Only_Valid_KeyPress(e)

    End Sub

    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dtp_Dt_Instalacao.ValueChanged, Dtp_Dt_Imobilizacao.ValueChanged, Dtp_Dt_Retirado.ValueChanged, Dtp_Dt_Desativacao.ValueChanged, Dtp_Dt_Alteracao.ValueChanged

        If ibln_control_search = True Then
            ' Sends a Right arrow keystroke after a date change, moving the picker on to its next
            ' date part.
            SendKeys.Send("{Right}")
        End If

    End Sub

    ''' <summary>
    ''' On a new record, copies the installation date into the immobilization date when the user
    ''' leaves it.
    ''' </summary>
    Private Sub Dtp_Dt_Instalacao_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dtp_Dt_Instalacao.LostFocus

        If ibln_ctrl_new = True Then
            ' The handler is detached during the copy so the assignment does not send a stray
            ' Right keystroke, then attached again.
            RemoveHandler Dtp_Dt_Imobilizacao.ValueChanged, AddressOf DateTimePicker_MudaFoco_Automatico_ValueChanged
            Dtp_Dt_Imobilizacao.Value = Dtp_Dt_Instalacao.Value
            AddHandler Dtp_Dt_Imobilizacao.ValueChanged, AddressOf DateTimePicker_MudaFoco_Automatico_ValueChanged
        End If

    End Sub

    ''' <summary>
    ''' A positive numeric region id picks the installation type through
    ''' Get_Id_Rule_Region_Type_Install for this form's table and fills that type's linked fields;
    ''' zero, negative or non-numeric ids change nothing.
    ''' </summary>
    Private Sub Txt_Id_Region_Type_Install_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Regiao.TextChanged

        If ibln_control_search = True Then
            With sender
                If IsNumeric(.Text) = True Then
                    If CDbl(.Text) > 0 Then
                        Txt_Id_Tipo_Instalacao.Text = Get_Id_Rule_Region_Type_Install(istr_table_name, CDbl(.Text))
                        Fill_Fields_Value_Default(Txt_Id_Tipo_Instalacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Instalacao.Name, True, "", True, True, True, False, Txt_Id_Tipo_Instalacao.Name), Nothing, "")
                    End If
                End If
            End With
        End If

    End Sub

    ''' <summary>
    ''' Loads a record through Search, reading the view when istr_view_name is set and the table
    ''' otherwise, restricted by istr_criterion_owner. A result of 1 runs the follow-up, 0 resets an
    ''' enabled id box, and a negative result skips both and the toolbar update.
    ''' </summary>
    Public Overloads Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim i_ctrl_search As Integer = -1

        ibln_control_search = False

        i_ctrl_search = Search(Me, ictrl_Fields_Control_Search, IIf(istr_view_name.Trim.Length = 0, istr_table_name, istr_view_name), Id, istr_criterion_owner, Navigate_Type, "", False)

        If i_ctrl_search > -1 Then
            If i_ctrl_search = 1 Then
                ' Keeps the shown id in idbl_ctrl_ids, 0 if the box is not numeric.
                idbl_ctrl_ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))

                ' Derived fields are rebuilt here because their handlers were muted while Search
                ' filled the boxes.
                Self_Number_Phases_Strip()

                Self_Acronym()

                Self_Description()

                Self_Text_Map()

                Localizar_Dados_Segmento_Condutor()
            ElseIf i_ctrl_search = 0 Then
                ' Only an editable id box is reset and focused, so the user can type another id.
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = 0

                    Txt_Id.Focus()
                End If
            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' With an owner criterion the id box stays locked, whatever Search returned.
        If istr_criterion_owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ' Re-enables the handlers; from here on edits recompute dependent fields.
        ibln_control_search = True

        ' A loaded record is not new, so Dtp_Dt_Instalacao_LostFocus stops copying dates and both
        ' dates are locked.
        ibln_ctrl_new = False

        Dtp_Dt_Instalacao.Enabled = False
        Dtp_Dt_Imobilizacao.Enabled = False

    End Sub

    ''' <summary>
    ''' Backticks are stripped from Table_Name to match control names and the table constant, but
    ''' the raw name still goes to Search_Sub_Table_Default and into the id box name. The conductor
    ''' table also reloads the conductor details.
    ''' </summary>
    Public Overloads Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)

        Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, True, False, String.Concat(CO_TextBox_Id, "_", Table_Name)), "", CO_Navigate_Broad, "", "", Nothing)

        If Table_Name.Replace("`", "") = CO_Table_Segmento_Condutor Then
            Localizar_Dados_Segmento_Condutor()
        End If

    End Sub

    ''' <summary>
    ''' Fills the conductor tab from the conductor row whose id is in Txt_Id_Segmento_Condutor; a
    ''' non-numeric id skips it.
    ''' </summary>
    Private Sub Localizar_Dados_Segmento_Condutor()

        If IsNumeric(Txt_Id_Segmento_Condutor.Text) = True Then
            Search_Sub_Table(Me, Get_Fields_Control(Tcl_Dados_Tpg_Condutor, CO_Table_Segmento_Condutor, SS_All, "", False), CO_Table_Segmento_Condutor, "`id` = " & Convert.ToDouble(Txt_Id_Segmento_Condutor.Text), "")
        End If

    End Sub

    ''' <summary>
    ''' Runs the same rebuild as Localizar, but with no owner criterion, no Search for ids of 0 or
    ''' below, and no id reset, idbl_ctrl_ids, toolbar update or date locking.
    ''' </summary>
    Public Overloads Sub Localizar_Segmento_Baixa_Tensao_Old(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim i_ctrl_search As Integer = -1

        ibln_control_search = False

        If Id > 0 Then

            i_ctrl_search = Search(Me, ictrl_Fields_Control_Search, IIf(istr_view_name.Trim.Length = 0, istr_table_name, istr_view_name), Id, "", Navigate_Type, "", False)

        End If

        If i_ctrl_search > -1 Then
            If i_ctrl_search = 1 Then

                Self_Number_Phases_Strip()

                Self_Acronym()

                Self_Description()

                Self_Text_Map()

                Localizar_Dados_Segmento_Condutor()

            End If
        End If

        ibln_control_search = True

    End Sub

    Private Sub Self_Text_Map()

        ' Builds id.X1X2X3, adds N when the connection acronym contains N, then -conductor(length
        ' m - total m). E.g. id 15, X boxes A, B, C, acronym ABCN and conductor C1 give
        ' 15.ABCN-C1(…m - …m), the lengths as formatted by Set_Double_MySql.
        Txt_Texto.Text = Txt_Id.Text & "." & Txt_X1.Text.Trim & Txt_X2.Text.Trim & Txt_X3.Text.Trim &
                         IIf(InStr(Txt_Sg_Tipo_Fase_Conexao.Text, "N") > 0, "N", "") & "-" & Txt_Sg_Segmento_Condutor.Text.Trim & "(" & Set_Double_MySql(CDbl(IIf(IsNumeric(Txt_Vl_Comprimento.Text), Txt_Vl_Comprimento.Text, 0))) & "m - " & Set_Double_MySql(CDbl(IIf(IsNumeric(Txt_Vl_Total_Comprimento.Text), Txt_Vl_Total_Comprimento.Text, 0))) & "m)"

        ' Repaints the box at once instead of waiting for the next paint.
        Txt_Texto.Update()

    End Sub

    Private Sub Self_Acronym()

        ' Only when all six parts are non-blank; otherwise Txt_Sigla keeps its previous text.
        If Txt_Sg_Tipo_Trecho_Segmento.Text.Trim.Length > 0 And Txt_Sg_Tipo_Natureza_Segmento.Text.Trim.Length > 0 And _
         Txt_Sg_Tipo_Jumper_Segmento.Text.Trim.Length > 0 And Txt_Sg_Proprietario.Text.Trim.Length > 0 And _
         Txt_Sg_Tipo_Fase_Conexao.Text.Trim.Length > 0 And Txt_Sg_Segmento_Condutor.Text.Trim.Length > 0 Then

            ' E.g. parts T, N, J, P, ABC and C1 give T.N.J.P.ABC-C1.
            Txt_Sigla.Text = Txt_Sg_Tipo_Trecho_Segmento.Text & "." & Txt_Sg_Tipo_Natureza_Segmento.Text & "." & _
                             Txt_Sg_Tipo_Jumper_Segmento.Text & "." & Txt_Sg_Proprietario.Text & "." & _
                             Txt_Sg_Tipo_Fase_Conexao.Text & "-" & Txt_Sg_Segmento_Condutor.Text

            Txt_Sigla.Update()

        End If

    End Sub

    Private Sub Self_Description()

        ' Only when all six parts are non-blank; otherwise Txt_Descricao keeps its previous text.
        If Txt_Ds_Tipo_Trecho_Segmento.Text.Trim.Length > 0 And Txt_Ds_Tipo_Natureza_Segmento.Text.Trim.Length > 0 And _
                Txt_Ds_Tipo_Jumper_Segmento.Text.Trim.Length > 0 And Txt_Ds_Proprietario.Text.Trim.Length > 0 And _
                Txt_Ds_Tipo_Fase_Conexao.Text.Trim.Length > 0 And Txt_Ds_Segmento_Condutor.Text.Trim.Length > 0 Then

            ' Joins the six descriptions with " / ", in the same order as the acronym.
            Txt_Descricao.Text = Txt_Ds_Tipo_Trecho_Segmento.Text & " / " & Txt_Ds_Tipo_Natureza_Segmento.Text & " / " & _
                                 Txt_Ds_Tipo_Jumper_Segmento.Text & " / " & Txt_Ds_Proprietario.Text & " / " & _
                                 Txt_Ds_Tipo_Fase_Conexao.Text & " / " & Txt_Ds_Segmento_Condutor.Text

            Txt_Descricao.Update()

        End If

    End Sub

    ''' <summary>
    ''' These assignments raise Txt_Vl_Factor_Conversion_TextChanged, which recalculates weights and
    ''' total length when the handlers are active.
    ''' </summary>
    Private Sub Self_Number_Phases_Strip()

        ' A zero or non-numeric connection type id leaves both counts unchanged.
        If IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao.Text), Txt_Id_Tipo_Fase_Conexao.Text, 0) > 0 Then
            Txt_Qt_Fios.Text = Get_Number_Strip(Txt_Id_Tipo_Fase_Conexao)
            Txt_Qt_Fases.Text = Get_Number_Phases(Txt_Id_Tipo_Fase_Conexao)
        End If

    End Sub
End Class
