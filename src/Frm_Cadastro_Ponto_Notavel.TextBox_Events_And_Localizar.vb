' Event handlers for a record-entry form: they look up related sub-table records from id text
' boxes and navigation buttons, keep derived text fields in step, and load a main record through
' Localizar. The id boxes and sub-table buttons feed a sender name into Clas_Objetos helpers,
' which fill the fields tied to that table. For address tables this also clears and re-enables the
' dependent address fields. The flag ibln_control_search is False while Localizar fills the form,
' which keeps most handlers from starting lookups or rebuilding fields in the middle of a load.
' idbl_ctrl_ids holds the id a box showed when it gained focus, and the LostFocus handlers search
' only when that value has changed.
Imports Falcon_Dic
Imports Falcon_Sup

Partial Public Class Frm_Cadastro_Ponto_Notavel
    Inherits System.Windows.Forms.Form

#Region "Update Fields"

    ''' <summary>
    ''' Shared Click handler for the first, previous, next and last buttons of every sub-table. The
    ''' sender's name decides which table and fields are involved. After navigating, it may reload
    ''' characteristic data and recompute the symbology file name.
    ''' </summary>
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ant_Situacao_Ponto_Notavel.Click, Btn_Reg_Prox_Situacao_Ponto_Notavel.Click,
       Btn_Reg_Ult_Situacao_Ponto_Notavel.Click, Btn_Reg_Pri_Situacao_Ponto_Notavel.Click, Btn_Reg_Ant_Regiao.Click, Btn_Reg_Prox_Regiao.Click, Btn_Reg_Ult_Regiao.Click,
       Btn_Reg_Pri_Regiao.Click, Btn_Reg_Ant_Caracteristica.Click, Btn_Reg_Prox_Caracteristica.Click, Btn_Reg_Ult_Caracteristica.Click, Btn_Reg_Pri_Caracteristica.Click,
       Btn_Reg_Ant_Proprietario.Click, Btn_Reg_Prox_Proprietario.Click, Btn_Reg_Ult_Proprietario.Click, Btn_Reg_Pri_Proprietario.Click, Btn_Reg_Ant_Tipo_Ponto_Notavel.Click,
       Btn_Reg_Prox_Tipo_Ponto_Notavel.Click, Btn_Reg_Ult_Tipo_Ponto_Notavel.Click, Btn_Reg_Pri_Tipo_Ponto_Notavel.Click, Btn_Reg_Ant_Cep_Logradouro.Click, Btn_Reg_Prox_Cep_Logradouro.Click,
       Btn_Reg_Ult_Cep_Logradouro.Click, Btn_Reg_Pri_Cep_Logradouro.Click, Btn_Reg_Ant_Cep_Bairro.Click, Btn_Reg_Prox_Cep_Bairro.Click, Btn_Reg_Ult_Cep_Bairro.Click,
       Btn_Reg_Pri_Cep_Bairro.Click, Btn_Reg_Ant_Cep_Distrito.Click, Btn_Reg_Prox_Cep_Distrito.Click, Btn_Reg_Ult_Cep_Distrito.Click, Btn_Reg_Pri_Cep_Distrito.Click,
       Btn_Reg_Ant_Cep_Cidade.Click, Btn_Reg_Prox_Cep_Cidade.Click, Btn_Reg_Ult_Cep_Cidade.Click, Btn_Reg_Pri_Cep_Cidade.Click, Btn_Reg_Ant_Cep_Uf.Click,
       Btn_Reg_Prox_Cep_Uf.Click, Btn_Reg_Ult_Cep_Uf.Click, Btn_Reg_Pri_Cep_Uf.Click,
       Btn_Reg_Ant_Tipo_Instalacao.Click, Btn_Reg_Prox_Tipo_Instalacao.Click, Btn_Reg_Ult_Tipo_Instalacao.Click, Btn_Reg_Pri_Tipo_Instalacao.Click, Btn_Reg_Ant_Conjunto_Eletrico.Click,
       Btn_Reg_Prox_Conjunto_Eletrico.Click, Btn_Reg_Ult_Conjunto_Eletrico.Click, Btn_Reg_Pri_Conjunto_Eletrico.Click, Btn_Reg_Ant_Distribuidora.Click, Btn_Reg_Prox_Distribuidora.Click,
       Btn_Reg_Ult_Distribuidora.Click, Btn_Reg_Pri_Distribuidora.Click

        Dim str_acronym_sim As String = String.Empty
        Dim dwg_Control_Fileds() As Control

        ' Address tables navigate with an extra criterion query built from the other address
        ' fields. After the move, the lower address fields are cleared and the enabled state of
        ' the clear controls is refreshed.
        If Clas_Objetos.Valid_Table_Cep(Normalize_Table_Name_Special(sender.Name.ToString)) Then
            With Me
                dwg_Control_Fileds = Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True)
                Clas_Objetos.Navigate_Sub_Tables(sender, dwg_Control_Fileds, Clas_Objetos.Get_Criterion_Query_Address(Me, sender.Name.ToString), "")
                Clas_Objetos.Set_Clear_Fields_Address(Me, sender.Name.ToString)
                Clas_Objetos.Set_Enable_Clear_Address(Me)
                ' Moving to another city also resets the district fields and clears everything
                ' below district, so no district from the previous city is left showing.
                If sender.Name.ToString.ToLower.Contains("cep_cidade") Then
                    Clas_Objetos.Set_Fields_Distrito(Me, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Cep_Distrito.Name, True, "", True, True))
                    Clas_Objetos.Set_Clear_Fields_Address(Me, "cep_distrito")
                    Clas_Objetos.Set_Enable_Clear_Address(Me)
                End If

            End With

        Else
            ' Non-address tables navigate with only the sender and its field set, with no
            ' criterion.
            dwg_Control_Fileds = Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True)
            Clas_Objetos.Navigate_Sub_Tables(sender, dwg_Control_Fileds)
        End If

        ' A characteristic change reloads its dependent data before the symbology is recomputed
        ' below.
        If Normalize_Table_Name_Special(sender.Name.ToString) = Clas_Objetos.CO_Table_Caracteristica Then
            Call Load_Dados_Caracteristica()
        End If

        ' The symbology file name depends only on type, situation and characteristic, so it is
        ' recomputed only when one of those three tables changed.
        If Normalize_Table_Name_Special(sender.name.ToString.ToLower) = Clas_Objetos.CO_Table_Tipo_Ponto_Notavel OrElse
            Normalize_Table_Name_Special(sender.name.ToString.ToLower) = Clas_Objetos.CO_Table_Situacao_Ponto_Notavel OrElse
            Normalize_Table_Name_Special(sender.Name.ToString) = Clas_Objetos.CO_Table_Caracteristica Then
            ' Non-numeric ids are passed as 0 through IIf. The situation id text goes unconverted
            ' to Get_Type_Simbology_Notable_Point.
            str_acronym_sim = Get_Simbology_File_Notable_Point(IIf(IsNumeric(Txt_Id_Tipo_Ponto_Notavel.Text), Txt_Id_Tipo_Ponto_Notavel.Text, 0),
                                                               IIf(IsNumeric(Txt_Id_Estrutura_Tipo.Text), Txt_Id_Estrutura_Tipo.Text, 0),
                                                               IIf(IsNumeric(Txt_Id_Estrutura_Material.Text), Txt_Id_Estrutura_Material.Text, 0),
                                                               Clas_Objetos.Get_Type_Simbology_Notable_Point(Txt_Id_Situacao_Ponto_Notavel.Text))
            ' The box is rewritten only when the new name differs after trimming and ignoring
            ' case. This avoids a needless TextChanged.
            If str_acronym_sim.Trim.ToLower <> Txt_Arquivo_Simbologia.Text.Trim.ToLower Then
                Txt_Arquivo_Simbologia.Text = str_acronym_sim
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs a sub-table lookup when the user leaves an id box. It acts only outside a Localizar
    ''' load, only for a positive number, and only when the value differs from the one captured at
    ''' GotFocus. Example: a box holding 5 on entry and left at 5 does nothing; changed to 7, it
    ''' searches for 7.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Situacao_Ponto_Notavel.LostFocus,
       Txt_Id_Regiao.LostFocus, Txt_Id_Cep_Logradouro.LostFocus, Txt_Id_Cep_Bairro.LostFocus, Txt_Id_Cep_Distrito.LostFocus, Txt_Id_Cep_Cidade.LostFocus, Txt_Id_Cep_Uf.LostFocus,
       Txt_Id_Tipo_Instalacao.LostFocus, Txt_Id_Conjunto_Eletrico.LostFocus, Txt_Id_Distribuidora.LostFocus, Txt_Id_Caracteristica.LostFocus, Txt_Id_Proprietario.LostFocus,
       Txt_Id_Tipo_Ponto_Notavel.LostFocus

        Dim str_acronym_sim As String = String.Empty

        If ibln_control_search Then
            ' Empty or non-numeric text counts as 0, so no search runs and the text is left as
            ' typed.
            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                If Not idbl_ctrl_ids = Convert.ToDouble(sender.Text) Then

                    ' The same address/non-address split as the navigation handler, but it goes
                    ' through Search_Sub_Table_LostFocus and uses Normalize_Table_Name to classify
                    ' the sender.
                    If Clas_Objetos.Valid_Table_Cep(Normalize_Table_Name(sender.Name.ToString)) Then
                        With Me
                            Call Clas_Objetos.Search_Sub_Table_LostFocus(Me, sender, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True),
                                Clas_Objetos.Get_Criterion_Query_Address(Me, sender.Name.ToString))
                            Clas_Objetos.Set_Clear_Fields_Address(Me, sender.Name.ToString)
                            Clas_Objetos.Set_Enable_Clear_Address(Me)
                            If sender.Name.ToString.ToLower.Contains("cep_cidade") Then
                                Clas_Objetos.Set_Fields_Distrito(Me, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Cep_Distrito.Name, True, "", True, True))
                                Clas_Objetos.Set_Clear_Fields_Address(Me, "cep_distrito")
                                Clas_Objetos.Set_Enable_Clear_Address(Me)
                            End If
                        End With
                    Else
                        Call Clas_Objetos.Search_Sub_Table_LostFocus(Me, sender, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True))
                    End If

                    If Normalize_Table_Name(sender.Name.ToString) = Clas_Objetos.CO_Table_Caracteristica Then
                        Call Load_Dados_Caracteristica()
                    End If

                    If Normalize_Table_Name(sender.name.ToString.ToLower) = Clas_Objetos.CO_Table_Tipo_Ponto_Notavel OrElse
                       Normalize_Table_Name(sender.name.ToString.ToLower) = Clas_Objetos.CO_Table_Situacao_Ponto_Notavel OrElse
                       Normalize_Table_Name(sender.name.ToString.ToLower) = Clas_Objetos.CO_Table_Caracteristica Then

                        str_acronym_sim = Get_Simbology_File_Notable_Point(IIf(IsNumeric(Txt_Id_Tipo_Ponto_Notavel.Text), Txt_Id_Tipo_Ponto_Notavel.Text, 0),
                                                                           IIf(IsNumeric(Txt_Id_Estrutura_Tipo.Text), Txt_Id_Estrutura_Tipo.Text, 0),
                                                                           IIf(IsNumeric(Txt_Id_Estrutura_Material.Text), Txt_Id_Estrutura_Material.Text, 0),
                                                                           Clas_Objetos.Get_Type_Simbology_Notable_Point(Txt_Id_Situacao_Ponto_Notavel.Text))

                        If str_acronym_sim.Trim.ToLower <> Txt_Arquivo_Simbologia.Text.Trim.ToLower Then
                            Txt_Arquivo_Simbologia.Text = str_acronym_sim
                        End If

                    End If

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reloads the main record when Txt_Id is left holding a new positive id. Empty text is reset
    ''' to "0". Non-numeric, non-empty text such as "abc" counts as 0 but is not empty, so it stays
    ''' unchanged.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_ctrl_ids = Convert.ToDouble(sender.text) Then
                    ' An empty navigation type asks Localizar for the given id directly rather
                    ' than for a move.
                    Call Localizar(Convert.ToDouble(sender.Text), "")
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Captures each id box's value on entry into idbl_ctrl_ids, shared by both LostFocus handlers
    ''' for change detection. SelectAll lets typing replace the old id.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus, Txt_Id_Situacao_Ponto_Notavel.GotFocus,
       Txt_Id_Regiao.GotFocus, Txt_Id_Cep_Logradouro.GotFocus, Txt_Id_Cep_Bairro.GotFocus, Txt_Id_Cep_Distrito.GotFocus, Txt_Id_Cep_Cidade.GotFocus, Txt_Id_Cep_Uf.GotFocus,
       Txt_Id_Tipo_Instalacao.GotFocus, Txt_Id_Conjunto_Eletrico.GotFocus, Txt_Id_Distribuidora.GotFocus, Txt_Id_Caracteristica.GotFocus, Txt_Id_Proprietario.GotFocus,
       Txt_Id_Tipo_Ponto_Notavel.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            idbl_ctrl_ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    ''' <summary>
    ''' Every key character in the id boxes and in the four fix/angle boxes is passed through
    ''' Integer_Only.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress, Txt_Id_Situacao_Ponto_Notavel.KeyPress,
       Txt_Id_Regiao.KeyPress, Txt_Id_Cep_Logradouro.KeyPress, Txt_Id_Cep_Bairro.KeyPress, Txt_Id_Cep_Distrito.KeyPress, Txt_Id_Cep_Cidade.KeyPress, Txt_Id_Cep_Uf.KeyPress,
       Txt_Id_Tipo_Instalacao.KeyPress, Txt_Id_Conjunto_Eletrico.KeyPress, Txt_Id_Distribuidora.KeyPress, Txt_Id_Caracteristica.KeyPress, Txt_Id_Proprietario.KeyPress,
       Txt_Id_Tipo_Ponto_Notavel.KeyPress, Txt_T_Fixar.KeyPress, Txt_D_Fixar.KeyPress, Txt_T_Angulo.KeyPress, Txt_D_Angulo.KeyPress

        With e
            Call Integer_Only(.KeyChar)
        End With

    End Sub

    ''' <summary>
    ''' Pressing F3 in a sub-table id box opens that table's search. SuppressKeyPress keeps the F3
    ''' out of the text box.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Situacao_Ponto_Notavel.KeyDown,
       Txt_Id_Regiao.KeyDown, Txt_Id_Cep_Logradouro.KeyDown, Txt_Id_Cep_Bairro.KeyDown, Txt_Id_Cep_Distrito.KeyDown, Txt_Id_Cep_Cidade.KeyDown, Txt_Id_Cep_Uf.KeyDown,
       Txt_Id_Tipo_Instalacao.KeyDown, Txt_Id_Conjunto_Eletrico.KeyDown, Txt_Id_Distribuidora.KeyDown, Txt_Id_Caracteristica.KeyDown, Txt_Id_Proprietario.KeyDown,
       Txt_Id_Tipo_Ponto_Notavel.KeyDown

        Dim dwg_Button As Button = Nothing

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' The search button is found by replacing the text box prefix in the sender's name
            ' with the button prefix, searching nested containers too. If several matches are
            ' Buttons, the last one wins.
            Dim dwg_Control_Array = Controls.Find(sender.Name.ToString.Replace(Clas_Objetos.CO_TextBox_Id, Clas_Objetos.CO_Button_Search), True)
            For int_ct_Controls As Integer = 0 To dwg_Control_Array.Length - 1
                Dim dwg_Aux As Button
                dwg_Aux = dwg_Control_Array(int_ct_Controls)
                If TypeOf dwg_Aux Is Button Then
                    dwg_Button = dwg_Aux
                End If
            Next int_ct_Controls
            ' The search method is invoked by name, late-bound, with the found button as its
            ' sender. If no button matched, it receives Nothing.
            CallByName(Me, Clas_Objetos.CO_Method_Button_Search_Sub_Tables, vbMethod, dwg_Button, e)
        End If

    End Sub

    ''' <summary>
    ''' Typing in an address id box refreshes the enabled state of the address clear controls on
    ''' every key release, without waiting for focus loss.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Id_Cep_Logradouro.KeyUp,
       Txt_Id_Cep_Bairro.KeyUp, Txt_Id_Cep_Distrito.KeyUp, Txt_Id_Cep_Cidade.KeyUp, Txt_Id_Cep_Uf.KeyUp

        With Me
            Call Clas_Objetos.Set_Enable_Clear_Address(Me)
        End With

    End Sub

    ''' <summary>
    ''' F3 in the main id box behaves like clicking the toolbar's Localizar button.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Qt_Uso_Mutuo.GotFocus, Txt_Nr_Serie.GotFocus,
        Txt_T_Fixar.GotFocus, Txt_D_Fixar.GotFocus, Txt_T_Angulo.GotFocus, Txt_D_Angulo.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_Numeric_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_T_Nox.KeyPress, Txt_T_Noy.KeyPress, Txt_D_Nox.KeyPress, Txt_D_Noy.KeyPress,
        Txt_R_Nox.KeyPress, Txt_R_Noy.KeyPress
        ' Coordinate boxes pass 19 (15 + 4) and 2 to Decimal_Only along with the key event.
        Call Decimal_Only(sender, e, 15 + 4, 2)
    End Sub

    Private Sub Other_Fields_Numeric_LostFocus(sender As Object, e As EventArgs) Handles Txt_T_Nox.LostFocus, Txt_T_Noy.LostFocus, Txt_D_Nox.LostFocus, Txt_D_Noy.LostFocus,
        Txt_R_Nox.LostFocus, Txt_R_Noy.LostFocus

        ' Formatting on exit is skipped during a Localizar load, so values written by the search
        ' are left as they were set.
        If ibln_control_search Then
            Call Format_Number_Tag(sender)
        End If

    End Sub

    ''' <summary>
    ''' Fills a missing D coordinate from the R coordinate. Example: D_Nox empty and R_Nox "123.4"
    ''' make D_Nox "123.4", while a D_Nox of 50 stays 50. This handler has no ibln_control_search
    ''' check, so it also runs while a record is loading.
    ''' </summary>
    Private Sub Txt_R_Nox_Y_TextChanged(sender As Object, e As EventArgs) Handles Txt_R_Nox.TextChanged, Txt_R_Noy.TextChanged

        If CDbl(IIf(IsNumeric(Txt_D_Nox.Text), Txt_D_Nox.Text, 0)) = 0 AndAlso CDbl(IIf(IsNumeric(Txt_R_Nox.Text), Txt_R_Nox.Text, 0)) > 0 Then
            Txt_D_Nox.Text = Txt_R_Nox.Text
        End If
        If CDbl(IIf(IsNumeric(Txt_D_Noy.Text), Txt_D_Noy.Text, 0)) = 0 AndAlso CDbl(IIf(IsNumeric(Txt_R_Noy.Text), Txt_R_Noy.Text, 0)) > 0 Then
            Txt_D_Noy.Text = Txt_R_Noy.Text
        End If

    End Sub

    Private Sub Other_Fields_Numeric_GotFocus(sender As Object, e As EventArgs) Handles Txt_T_Nox.GotFocus, Txt_T_Noy.GotFocus, Txt_D_Nox.GotFocus, Txt_D_Noy.GotFocus,
        Txt_R_Nox.GotFocus, Txt_R_Noy.GotFocus
        If ibln_control_search Then
            ' Replaces the displayed text with its plain Double value so the user edits a bare
            ' number; non-numeric text becomes "0".
            sender.Text = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_Numeric_Transfer_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_T_Nox.KeyDown, Txt_T_Noy.KeyDown, Txt_D_Nox.KeyDown, Txt_D_Noy.KeyDown,
        Txt_R_Nox.KeyDown, Txt_R_Noy.KeyDown
        Dim str_value As String = String.Empty
        ' Only a bare Ctrl modifier counts; Ctrl+Shift does not match.
        If CType(e.Modifiers, Keys) = Keys.Control Then
            If e.KeyCode = Keys.V Then
                If System.Windows.Forms.Clipboard.ContainsText Then
                    str_value = System.Windows.Forms.Clipboard.GetText
                    ' Pasted text replaces the box only when the whole clipboard text is numeric.
                    If IsNumeric(str_value) Then
                        sender.Text = str_value
                    End If
                End If
            ElseIf e.KeyCode = Keys.C Then
                ' Copy is skipped for an empty box.
                If sender.Text.ToString.Length > 0 Then System.Windows.Forms.Clipboard.SetText(sender.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds both composed labels whenever one of the four acronym boxes changes.
    ''' </summary>
    Private Sub Txt_Self_Acronym_TextChanged(sender As Object, e As EventArgs) Handles Txt_Sg_Regiao.TextChanged, Txt_Sg_Caracteristica.TextChanged, Txt_Sg_Proprietario.TextChanged,
        Txt_Sg_Tipo_Ponto_Notavel.TextChanged
        If ibln_control_search Then
            ' Example: characteristic "AB", region "R1", owner "P" and type "T" give "AB#R1-P-T".
            Txt_Sigla.Text = Txt_Sg_Caracteristica.Text & "#" & Txt_Sg_Regiao.Text & "-" & Txt_Sg_Proprietario.Text & "-" & Txt_Sg_Tipo_Ponto_Notavel.Text
        End If
        If ibln_control_search Then
            ' Unlike the label above, the parts here are trimmed, and the last part is the
            ' structure acronym from the first grid row. Example: Id 12 gives "12-AB#R1-" followed
            ' by that acronym, or "12-AB#R1-" when the grid is empty.
            Txt_Texto.Text = Txt_Id.Text & "-" & Txt_Sg_Caracteristica.Text.Trim & "#" & Txt_Sg_Regiao.Text.Trim & "-" & Get_Sg_Pn_Estrutura()
        End If
        If ibln_control_search Then
            Txt_Texto.Refresh()
        End If
    End Sub

    Private Sub Txt_Self_Description_TextChanged(sender As Object, e As EventArgs) Handles Txt_Ds_Regiao.TextChanged, Txt_Ds_Caracteristica.TextChanged,
        Txt_Ds_Proprietario.TextChanged, Txt_Ds_Tipo_Ponto_Notavel.TextChanged
        If ibln_control_search Then
            ' Joins the four descriptions with " / ". An empty part still keeps its separators,
            ' for example "A /  / C / D".
            Txt_Descricao.Text = Txt_Ds_Caracteristica.Text & " / " & Txt_Ds_Regiao.Text & " / " & Txt_Ds_Proprietario.Text & " / " & Txt_Ds_Tipo_Ponto_Notavel.Text
        End If
    End Sub

#End Region

#Region "Dtp's Atualização de Campos"
    ''' <summary>
    ''' For a new record only, leaving the installation date copies it into the immobilization date.
    ''' </summary>
    Private Sub Dtp_Dt_Instalacao_LostFocus(sender As Object, e As EventArgs) Handles Dtp_Dt_Instalacao.LostFocus
        If ibln_ctrl_new Then
            ' The ValueChanged handler is detached during the copy so the programmatic change
            ' sends no Right keystroke. It is attached again right after.
            RemoveHandler Dtp_Dt_Imobilizacao.ValueChanged, AddressOf DateTimePicker_MudaFoco_Automatico_ValueChanged
            Dtp_Dt_Imobilizacao.Value = Dtp_Dt_Instalacao.Value
            AddHandler Dtp_Dt_Imobilizacao.ValueChanged, AddressOf DateTimePicker_MudaFoco_Automatico_ValueChanged
        End If
    End Sub

    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(sender As Object, e As EventArgs) Handles Dtp_Dt_Movimentacao.ValueChanged,
                                                                                                          Dtp_Dt_Fabricacao.ValueChanged,
                                                                                                          Dtp_Dt_Compra.ValueChanged,
                                                                                                          Dtp_Dt_Instalacao.ValueChanged,
                                                                                                          Dtp_Dt_Desativacao.ValueChanged,
                                                                                                          Dtp_Dt_Imobilizacao.ValueChanged
        If ibln_control_search Then
            ' After a date part changes, a Right arrow is sent to move the picker to its next date
            ' segment. This is skipped during a Localizar load.
            SendKeys.Send("{Right}")
        End If
    End Sub

#End Region

    ''' <summary>
    ''' A positive region id selects the installation type by a rule lookup on the form's table.
    ''' </summary>
    Private Sub Txt_Id_Region_Type_Install_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Regiao.TextChanged
        If ibln_control_search Then
            With sender
                If IsNumeric(.Text) Then
                    If CDbl(.Text) > 0 Then
                        Txt_Id_Tipo_Instalacao.Text = Get_Id_Rule_Region_Type_Install(istr_table_name, CDbl(.Text))
                        ' Setting the installation type id in code raises no LostFocus, so its
                        ' related fields are filled here directly from the id box's field set.
                        Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Instalacao,
                                                               Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Instalacao.Name, True, "", True, True, True, False, Txt_Id_Tipo_Instalacao.Name),
                                                               Nothing, "")
                    End If
                End If
            End With
        End If
    End Sub

    Private Sub Self_Description()

    End Sub

    ''' <summary>
    ''' Supplies the structure acronym used as the last part of Txt_Texto.
    ''' </summary>
    Private Function Get_Sg_Pn_Estrutura() As String

        Dim str_return As String = String.Empty

        With Dwg_Ponto_Notavel_Estruturas
            ' The structure acronym comes from the first row. With no rows the result is an
            ' empty string.
            If .Rows.Count > 0 Then
                str_return = .Rows(0).Cells("sg_pn_estruturas").Value
            End If
        End With

        Return str_return

    End Function

#Region "Finalização Search"

    ''' <summary>
    ''' Loads the record with the given id, or moves by Navigate_Type, through Search. It queries
    ''' the view when one is named and the table otherwise. ibln_control_search stays False while
    ''' the fields fill so the handlers above do not cascade; it is set back to True before the
    ''' address controls are refreshed.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim int_value_search As Integer = -1

        ibln_control_search = False

        With Me

            int_value_search = Search(Me, ictrl_Fields_Control_Search, IIf(istr_view_name.Trim.Length = 0, istr_table_name, istr_view_name), Id, istr_criterion_owner, Navigate_Type, "", False)

            ' Results: 1 loads the record, 0 resets the id, and -1 skips both and leaves the
            ' toolbar untouched.
            If int_value_search > -1 Then
                If int_value_search = 1 Then
                    ' Storing the loaded id means the next Txt_Id LostFocus does not search the
                    ' same record again.
                    idbl_ctrl_ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

                    ' The characteristic data and the four grids are refreshed only when a record
                    ' was actually found.
                    Call Load_Dados_Caracteristica()

                    Call Load_Dwg_Dwg_Ponto_Notavel_Estruturas(0)
                    Call Load_Dwg_Dwg_Ponto_Notavel_Usu_Mutuo(0)
                    Call Load_Dwg_Dwg_Ponto_Notavel_Protecoes(0)
                    Call Load_Dwg_Dwg_Ponto_Notavel_Rel(0)
                ElseIf int_value_search = 0 Then
                    ' When nothing is found, an editable id box is reset to 0 and refocused for
                    ' another try.
                    If .Txt_Id.Enabled Then
                        .Txt_Id.Text = 0
                        .Txt_Id.Focus()
                    End If
                End If

                Call Clas_Objetos.Rule_Button_Registration_Default(Me, .Tsp_Barra_Opcoes, .Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

            End If

            ' With an owner criterion set, the id box is locked whatever the search result was.
            If istr_criterion_owner.Trim.Length > 0 Then
                .Txt_Id.Enabled = False
            End If

            ibln_control_search = True
            Call Clas_Objetos.Set_Enable_Clear_Address(Me)

            ' Leaving new mode stops the installation date from being copied into the
            ' immobilization date, and both date pickers become read-only.
            ibln_ctrl_new = False

            .Dtp_Dt_Instalacao.Enabled = False
            .Dtp_Dt_Imobilizacao.Enabled = False

        End With

    End Sub

#End Region

End Class
