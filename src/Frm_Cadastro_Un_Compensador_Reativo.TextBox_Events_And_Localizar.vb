' Handles focus and key events for the form's text boxes and loads records into the form. Id boxes
' look up either the main record (through Localizar) or a linked sub-table record, and they
' refresh the dependent fields: symbology file, position, phase count and description text. Every
' GotFocus and LostFocus handler runs only while ibln_control_search is True. Localizar sets that
' flag to False while Search fills the controls, so filling them fires no lookups. idbl_Ctrl_Ids
' holds the id seen when an id box gained focus, and LostFocus searches only when the typed id
' differs from it.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup
Imports Falcon_Sup.Mod_Head

Partial Public Class Frm_Cadastro_Un_Compensador_Reativo
    Inherits System.Windows.Forms.Form

#Region "Navigate"

    ''' <summary>
    ''' Runs when any linked-table id box loses focus, but only if the box is editable. A positive
    ''' id triggers a sub-table search. Zero, negative, blank or non-numeric text clears the linked
    ''' fields through Fields_Clear.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Un_Transformador.LostFocus, Txt_Id_Tipo_Controle.LostFocus, Txt_Id_Situacao_Un_Compensador_Reativo.LostFocus, Txt_Id_Tipo_Unidade_Seccionador.LostFocus, Txt_Id_Tipo_Unidade.LostFocus, Txt_Id_Tipo_Grupo_Tensao.LostFocus, Txt_Id_Conjunto_Eletrico.LostFocus, Txt_Id_Regiao.LostFocus, Txt_Id_Alimentador.LostFocus, Txt_Id_Proprietario.LostFocus, Txt_Id_Subestacao.LostFocus, Txt_Id_Distribuidora.LostFocus, Txt_Id_Tipo_Compensador_Reativo.LostFocus, Txt_Id_Tipo_Fase_Conexao.LostFocus, Txt_Id_Tipo_Tensao.LostFocus, Txt_Id_Tipo_Potencia_Reativa.LostFocus, Txt_Id_Tipo_Capacidade_Elo_Fusivel.LostFocus, Txt_Id_Tipo_Classe_Tensao.LostFocus, Txt_Id_Tipo_Ligacao_Compensador_Reativo.LostFocus
        Dim Str_File_Simbology As String = String.Empty

        If ibln_control_search = True Then
            With sender
                If Not .ReadOnly Then
                    ' Non-numeric text is treated as 0, so blank or letters take the Fields_Clear
                    ' branch.
                    If CDbl(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then
                        ' idbl_Ctrl_Ids was captured in Txt_Id_GotFocus. Example: the box held 5
                        ' on entry; leaving it with 5 does nothing, while leaving it with 7
                        ' searches.
                        If idbl_Ctrl_Ids <> CDbl(.Text) Then
                            Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.name), Get_Criterion_Un_Compensador_Reativo_Search_Sub_Tables(Me, sender), "")
                            ' The table is derived from the control's name. Only the compensator
                            ' type and unit type boxes affect the symbology file, which depends on
                            ' both ids.
                            If Normalize_Table_Name_Special(.Name.ToString()).ToLower = CO_Table_Tipo_Compensador_Reativo OrElse Normalize_Table_Name_Special(.Name.ToString()).ToLower = CO_Table_Tipo_Unidade Then
                                ' Either id that is not numeric is passed as 0.
                                Str_File_Simbology = Get_Simbology_File_Compensator_Reactive(IIf(IsNumeric(Txt_Id_Tipo_Compensador_Reativo.Text), Txt_Id_Tipo_Compensador_Reativo.Text, 0), IIf(IsNumeric(Txt_Id_Tipo_Unidade.Text), Txt_Id_Tipo_Unidade.Text, 0))
                                ' Compares trimmed, lower-cased text, so a value that differs only
                                ' in case or spaces is not rewritten.
                                If Not Str_File_Simbology.Trim.ToLower = Txt_Arquivo_Simbologia.Text.Trim.ToLower Then
                                    Txt_Arquivo_Simbologia.Text = Str_File_Simbology
                                End If
                            End If
                        End If
                    Else
                        Fields_Clear(Me, sender)
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' A positive notable-point id fills Txt_Posicao from Get_Position_Medium_Voltage_Segment. If
    ''' that position is positive and the box is editable, Btn_No_Fonte is clicked. No comparison is
    ''' made with idbl_Ctrl_Ids, so this runs on every focus loss that has a positive id.
    ''' </summary>
    Private Sub Txt_Id_Ponto_Notavel_LostFoscus(sender As Object, e As EventArgs) Handles Txt_Id_Ponto_Notavel.LostFocus
        If ibln_control_search = True Then
            If CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0)) > 0 Then
                Txt_Posicao.Text = Get_Position_Medium_Voltage_Segment(Txt_Id_Ponto_Notavel.Text)
                If CInt(IIf(IsNumeric(Txt_Posicao.Text), Txt_Posicao.Text, 0)) > 0 Then
                    If Not Txt_Id_Ponto_Notavel.ReadOnly Then
                        Btn_No_Fonte.PerformClick()
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Txt_Posicao_LostFocus(sender As Object, e As EventArgs) Handles Txt_Posicao.LostFocus
        If ibln_control_search = True Then
            ' Recomputes the position when that box is left, so a manual edit of Txt_Posicao is
            ' replaced whenever a positive notable-point id is present.
            If CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0)) > 0 Then Txt_Posicao.Text = Get_Position_Medium_Voltage_Segment(Txt_Id_Ponto_Notavel.Text)
        End If
    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            ' Blank text becomes "0". Non-blank, non-numeric text is left as typed and loads
            ' nothing.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                ' A record is loaded only when the id differs from the one captured on focus
                ' entry.
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Localizar(sender.Text)
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resolves an installation code to a record id. Blank text does nothing. In edit mode, an
    ''' existing installation loads its record and an unknown one shows a message. In new mode, an
    ''' existing installation is a duplicate and is rejected.
    ''' </summary>
    Private Sub Txt_Instalacao_LostFocus(sender As Object, e As EventArgs) Handles Txt_Instalacao.LostFocus
        Dim dblId_Un_Transformer As Double = 0
        If ibln_control_search = True Then
            With sender
                If Not .ReadOnly Then
                    If .Text.Trim.Length > 0 Then
                        dblId_Un_Transformer = Get_Id_Un_Transformer_By_Installation(.Text)
                        If Not ibln_ctrl_new Then
                            If dblId_Un_Transformer > 0 Then
                                ' Skips the load when the found id is already in Txt_Id.
                                If dblId_Un_Transformer <> Txt_Id.Text Then
                                    Txt_Id.Text = dblId_Un_Transformer
                                    ' Localizar refreshes idbl_Ctrl_Ids after each successful
                                    ' load, so this avoids reloading the record already shown.
                                    If idbl_Ctrl_Ids <> Txt_Id.Text Then
                                        Localizar(Txt_Id.Text)
                                    End If
                                End If
                            Else
                                MessageBox.Show("Unidade Compensador Reativo:" & vbCrLf & vbCrLf & "A instalação " & .Text & " não existe!" & vbCrLf & vbCrLf & " Tente Outro.", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                ' After the message, the record whose id is still in Txt_Id is
                                ' loaded again.
                                If Txt_Id.Text > 0 Then
                                    Localizar(Txt_Id.Text)
                                End If
                            End If
                        Else

                            If dblId_Un_Transformer > 0 Then
                                MessageBox.Show("Unidade Compensador Reativo:" & vbCrLf & vbCrLf & "A instalação " & .Text & " já existe!" & vbCrLf & vbCrLf & "Código: " & dblId_Un_Transformer & vbCrLf & vbCrLf & "Tente Outro.", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                                ' Empties the box and puts focus back in it, so the duplicate code
                                ' is not kept for the new record.
                                .Clear()
                                .Select()
                            End If
                        End If
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Selects the text and stores the current numeric id (0 when not numeric). The LostFocus
    ''' handlers compare against this value.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id_Un_Transformador.GotFocus, Txt_Id_Tipo_Controle.GotFocus, Txt_Id_Situacao_Un_Compensador_Reativo.GotFocus, Txt_Id_Tipo_Unidade_Seccionador.GotFocus, Txt_Id_Tipo_Unidade.GotFocus, Txt_Id_Tipo_Grupo_Tensao.GotFocus, Txt_Id_Conjunto_Eletrico.GotFocus, Txt_Id_Regiao.GotFocus, Txt_Id_Alimentador.GotFocus, Txt_Id_Proprietario.GotFocus, Txt_Id_Subestacao.GotFocus, Txt_Id_Distribuidora.GotFocus, Txt_Id.GotFocus, Txt_Id_Tipo_Compensador_Reativo.GotFocus, Txt_Id_Tipo_Fase_Conexao.GotFocus, Txt_Id_Tipo_Tensao.GotFocus, Txt_Id_Tipo_Potencia_Reativa.GotFocus, Txt_Id_Tipo_Capacidade_Elo_Fusivel.GotFocus, Txt_Id_Tipo_Classe_Tensao.GotFocus, Txt_Id_Tipo_Ligacao_Compensador_Reativo.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.text), sender.text, 0)
        End If
    End Sub

    ''' <summary>
    ''' Every listed box accepts key characters only as filtered by Integer_Only, including the
    ''' position, fix and angle boxes.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id_Un_Transformador.KeyPress, Txt_Id_Tipo_Controle.KeyPress, Txt_Id_Situacao_Un_Compensador_Reativo.KeyPress, Txt_Id_Tipo_Unidade_Seccionador.KeyPress, Txt_Id_Tipo_Unidade.KeyPress, Txt_Id_Tipo_Grupo_Tensao.KeyPress, Txt_Qt_Fases.KeyPress, Txt_Id_Conjunto_Eletrico.KeyPress, Txt_Id_Regiao.KeyPress, Txt_Id_Alimentador.KeyPress, Txt_Id_Proprietario.KeyPress, Txt_Id_Subestacao.KeyPress, Txt_Id_Distribuidora.KeyPress, Txt_Id.KeyPress, Txt_Id_Tipo_Compensador_Reativo.KeyPress, Txt_Id_Tipo_Fase_Conexao.KeyPress, Txt_Id_Tipo_Tensao.KeyPress, Txt_Id_Tipo_Potencia_Reativa.KeyPress, Txt_Id_Tipo_Capacidade_Elo_Fusivel.KeyPress, Txt_Id_Tipo_Classe_Tensao.KeyPress, Txt_Id_Tipo_Ligacao_Compensador_Reativo.KeyPress, Txt_Posicao.KeyPress, Txt_T_Fixar.KeyPress, Txt_D_Fixar.KeyPress, Txt_T_Angulo.KeyPress, Txt_D_Angulo.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    ''' <summary>
    ''' F3 in a linked-table id box opens that table's search. The button is found by replacing
    ''' CO_TextBox_Id with CO_Button_Search in the box's name, looking through nested containers.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Un_Transformador.KeyDown, Txt_Id_Tipo_Controle.KeyDown, Txt_Id_Situacao_Un_Compensador_Reativo.KeyDown, Txt_Id_Tipo_Unidade_Seccionador.KeyDown, Txt_Id_Tipo_Unidade.KeyDown, Txt_Id_Tipo_Grupo_Tensao.KeyDown, Txt_Id_Conjunto_Eletrico.KeyDown, Txt_Id_Regiao.KeyDown, Txt_Id_Alimentador.KeyDown, Txt_Id_Proprietario.KeyDown, Txt_Id_Subestacao.KeyDown, Txt_Id_Distribuidora.KeyDown, Txt_Id_Tipo_Compensador_Reativo.KeyDown, Txt_Id_Tipo_Fase_Conexao.KeyDown, Txt_Id_Tipo_Tensao.KeyDown, Txt_Id_Tipo_Potencia_Reativa.KeyDown, Txt_Id_Tipo_Capacidade_Elo_Fusivel.KeyDown, Txt_Id_Tipo_Classe_Tensao.KeyDown, Txt_Id_Tipo_Ligacao_Compensador_Reativo.KeyDown
        Dim Btn_Button_Search As Button

        If e.KeyCode = Keys.F3 Then
            ' Keeps the F3 keystroke from reaching the text box.
            e.SuppressKeyPress = True
            Btn_Button_Search = Nothing
            ' If several controls match, the last one found is used. If none match, Nothing is
            ' passed as the sender.
            For Each Reg_Ctrl As Button In (Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True))
                If TypeOf (Reg_Ctrl) Is Button Then
                    Btn_Button_Search = Reg_Ctrl
                End If
            Next
            ' Invokes, by name and late-bound, the method named by
            ' CO_Method_Button_Search_Sub_Tables, with the found button as sender.
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Btn_Button_Search, e)
        End If
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' In the main id box, F3 runs the toolbar search button instead of a sub-table search.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Txt_Id_Tipo_Fase_Conexao_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Fase_Conexao.TextChanged
        If ibln_control_search = True Then
            ' The phase count is filled only while Txt_Qt_Fases holds non-numeric text, so an
            ' existing count is not overwritten.
            Self_Number_Phases()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Qt_Fases.GotFocus, Txt_Descricao.GotFocus, Txt_Instalacao.GotFocus, Txt_T_Fixar.GotFocus, Txt_D_Fixar.GotFocus, Txt_T_Angulo.GotFocus, Txt_D_Angulo.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search = True Then
            ' The description is passed through Get_First_ToUpper each time it loses focus.
            sender.Text = Get_First_ToUpper(sender.Text.ToString)
        End If
    End Sub

    Private Sub Other_Fields_Numeric_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Vl_Tipo_Tensao.KeyPress, Txt_Vl_Tipo_Potencia_Reativa.KeyPress, Txt_Vl_Tipo_Classe_Tensao.KeyPress, Txt_T_Noy.KeyPress, Txt_T_Nox.KeyPress, Txt_D_Noy.KeyPress, Txt_D_Nox.KeyPress, Txt_F_Noy.KeyPress, Txt_F_Nox.KeyPress
        ' All nine value and coordinate boxes filter keystrokes through Decimal_Only with the same
        ' limits.
        Decimal_Only(sender, e, 19, 2)
    End Sub

    Private Sub Other_Fields_Numeric_LostFocus(sender As Object, e As EventArgs) Handles Txt_Vl_Tipo_Tensao.LostFocus, Txt_Vl_Tipo_Potencia_Reativa.LostFocus, Txt_Vl_Tipo_Classe_Tensao.LostFocus, Txt_T_Noy.LostFocus, Txt_T_Nox.LostFocus, Txt_D_Noy.LostFocus, Txt_D_Nox.LostFocus, Txt_F_Noy.LostFocus, Txt_F_Nox.LostFocus
        If ibln_control_search = True Then
            ' Leaving the box applies Format_Number_Tag to the entered value.
            Format_Number_Tag(sender)
        End If
    End Sub

    Private Sub Other_Fields_Numeric_GotFocus(sender As Object, e As EventArgs) Handles Txt_Vl_Tipo_Tensao.GotFocus, Txt_Vl_Tipo_Potencia_Reativa.GotFocus, Txt_Vl_Tipo_Classe_Tensao.GotFocus, Txt_T_Noy.GotFocus, Txt_T_Nox.GotFocus, Txt_D_Noy.GotFocus, Txt_D_Nox.GotFocus, Txt_F_Noy.GotFocus, Txt_F_Nox.GotFocus
        If ibln_control_search = True Then
            ' On entry the text becomes a plain Double, so the user edits the raw number.
            ' Non-numeric text becomes 0.
            sender.Text = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' A change in the substation id resets the feeder id to 0. A change in the feeder id does
    ''' nothing. This handler does not check ibln_control_search, so it also runs while Localizar
    ''' fills the form.
    ''' </summary>
    Private Sub Txt_Rule_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Alimentador.TextChanged, Txt_Id_Subestacao.TextChanged
        Dim Str_Table_Name As String = String.Empty

        Str_Table_Name = Normalize_Table_Name(sender.Name.ToString)

        If Str_Table_Name = CO_Table_Subestacao Then
            Txt_Id_Alimentador.Text = 0
        End If
    End Sub

    Private Sub Other_Fields_Numeric_Transfer_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_T_Noy.KeyDown, Txt_T_Nox.KeyDown, Txt_D_Noy.KeyDown, Txt_D_Nox.KeyDown, Txt_F_Noy.KeyDown, Txt_F_Nox.KeyDown
        Dim strText As String = String.Empty

        ' Only the exact Ctrl modifier matches; for example, Ctrl+Shift+V is not handled here.
        If e.Modifiers = Keys.Control Then
            If e.KeyCode = Keys.V Then
                If Clipboard.ContainsText() Then
                    strText = Clipboard.GetText()
                    ' Pasted text replaces the whole box, and only when the clipboard text is
                    ' numeric.
                    If IsNumeric(strText) Then
                        sender.Text = strText
                    End If
                End If
            ElseIf e.KeyCode = Keys.C Then
                ' Ctrl+C copies the box's full text whenever it is not empty, regardless of the
                ' selection.
                If sender.Text.ToString.Length > 0 Then Clipboard.SetText(sender.Text)
            End If
        End If

    End Sub

#End Region

    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(sender As Object, e As EventArgs) Handles Dtp_Dt_Instalacao.ValueChanged, Dtp_Dt_Desativacao.ValueChanged
        ' Sends a Right-arrow keystroke to the focused control after each value change, moving the
        ' picker to its next date part.
        SendKeys.Send("{Right}")
    End Sub

#Region "Self Functions"
    Private Sub Self_Description()
        ' The display text is the installation code, a space, and the reactive power type
        ' description. Refresh redraws it immediately.
        Txt_Texto.Text = Txt_Instalacao.Text & " " & Txt_Ds_Tipo_Potencia_Reativa.Text
        Txt_Texto.Refresh()
    End Sub

    Private Sub Self_Number_Phases()
        ' Acts only when the connection phase id is positive.
        If IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao.Text), Txt_Id_Tipo_Fase_Conexao.Text, 0) > 0 Then
            If Not IsNumeric(Txt_Qt_Fases.Text) Then Txt_Qt_Fases.Text = Get_Number_Phases(Txt_Id_Tipo_Fase_Conexao)
        End If
    End Sub

#End Region

#Region "Search this Form"
    ''' <summary>
    ''' Loads a record by id into the form. The view is queried when istr_View_Name is set;
    ''' otherwise the table is queried. Search returning 1 means found, 0 means nothing to show, and
    ''' -1 skips the follow-up steps. Whatever the result, the flags are restored at the end and the
    ''' form leaves new-record mode.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim iint_Ret As Integer = -1

        ' Turns off the focus and text handlers while Search writes into the controls.
        ibln_control_search = False

        iint_Ret = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type)
        If iint_Ret > -1 Then
            If iint_Ret = 1 Then
                ' Records the loaded id so that leaving Txt_Id unchanged does not load it again.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
                Self_Number_Phases()
                Self_Description()
            ElseIf iint_Ret = 0 Then
                If Txt_Id.Enabled Then
                    ' With no result, an enabled id box is reset to 0 and focused for a new entry.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            ' Resets the toolbar buttons for both 1 and 0 results.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If

        ' When an owner criterion is set, the id box stays disabled, so the user cannot switch to
        ' another record.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ibln_control_search = True
        ibln_ctrl_new = False
    End Sub

    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        Dim dbl_Id__sub As Double = Id
        Dim str_Table_Name_sub As String = Table_Name
        Dim ICtrl_Fields_Control_Search_Sub_Tables() As Control

        ' Backticks are removed only for finding the linked controls. The original table name goes
        ' to Search_Sub_Table_Default, together with CO_Navigate_Broad.
        ICtrl_Fields_Control_Search_Sub_Tables = Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""))
        Search_Sub_Table_Default(dbl_Id__sub, str_Table_Name_sub, ICtrl_Fields_Control_Search_Sub_Tables, , CO_Navigate_Broad)

        If Table_Name.ToLower = CO_Table_Tipo_Compensador_Reativo OrElse Table_Name.ToLower = CO_Table_Tipo_Unidade Then
            ' Unlike the LostFocus path, this writes the symbology file without comparing it to
            ' the current text.
            Txt_Arquivo_Simbologia.Text = Get_Simbology_File_Compensator_Reactive(IIf(IsNumeric(Txt_Id_Tipo_Compensador_Reativo.Text), Txt_Id_Tipo_Compensador_Reativo.Text, 0), IIf(IsNumeric(Txt_Id_Tipo_Unidade.Text), Txt_Id_Tipo_Unidade.Text, 0))
        End If
    End Sub
#End Region
End Class
