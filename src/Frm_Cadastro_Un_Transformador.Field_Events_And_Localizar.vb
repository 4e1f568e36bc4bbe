' Partial code of the transformer registration form covering field event handlers, the record
' loader and the helpers for the loading grid. Most focus, format and checkbox handlers act only
' while ibln_control_search is True. Localizar sets that flag to False around Search so that
' values written into controls during a load do not trigger those handlers, then sets it back to
' True. A type change fills the phase connection fields through rule and default lookups.
' Localizar then derives the phase count, the descriptions and the schema picture from the loaded
' fields. Initialize_DataGrid_Sem_Dados must create the named grid columns before
' Add_Dwg_Carregamento writes into them.
Imports System.Data.OleDb
Imports Falcon_Sup
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sys
Imports System.Drawing.Printing

Partial Public Class Frm_Cadastro_Un_Transformador
    Inherits System.Windows.Forms.Form

#Region "Private"
    '*********************************************************************************************************************************
    'Objetivo..: Transferências de acordo com o Id do tipo de transformador para tipos de fase primária, secundária e terciária     *
    '*********************************************************************************************************************************
    Private Sub Txt_Id_Tipo_Transformador_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Transformador.TextChanged
        ' Each of these stays 0 unless the rule call below changes it, and a 0 skips the matching
        ' field, so that field keeps its current text.
        Dim Phase_Connection_Type_Primary As Double = 0
        Dim Phase_Connection_Type_Secundary As Double = 0
        Dim Phase_Connection_Type_Tertiary As Double = 0

        ' Non-numeric text becomes 0 before CDbl, so typing letters or clearing the field does not
        ' throw. Zero or negative ids skip the rule lookup, so "" gives 0 and is skipped, while
        ' "5" gives 5 and is looked up.
        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Transformador.Text), Txt_Id_Tipo_Transformador.Text, 0)) > 0 Then
            ' The three phase values are read back after this call, so any that were filled here
            ' decide which of the fields below get written.
            Get_Rule_Phase_Type_Transformer_Default(CDbl(Txt_Id_Tipo_Transformador.Text), Phase_Connection_Type_Primary, Phase_Connection_Type_Secundary, Phase_Connection_Type_Tertiary)

            If Phase_Connection_Type_Primary > 0 Then
                Txt_Id_Tipo_Fase_Conexao_Primaria.Text = Phase_Connection_Type_Primary
                ' After the id is set, Fill_Fields_Value_Default fills the related fields for that
                ' id, using the control list that Get_Control_Fields_Sub_Tables builds from the
                ' field name.
                Fill_Fields_Value_Default(Txt_Id_Tipo_Fase_Conexao_Primaria, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fase_Conexao_Primaria.Name, True, "", True, True, False, False, ""), Nothing, "")
            End If

            If Phase_Connection_Type_Secundary > 0 Then
                ' Writing the secondary or tertiary id also raises Txt_Rule_TextChanged, because
                ' both controls are in that handler's list. The primary field is not in that list.
                Txt_Id_Tipo_Fase_Conexao_Secundaria.Text = Phase_Connection_Type_Secundary
                Fill_Fields_Value_Default(Txt_Id_Tipo_Fase_Conexao_Secundaria, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fase_Conexao_Secundaria.Name, True, "", True, True, False, False, ""), Nothing, "")
            End If

            If Phase_Connection_Type_Tertiary > 0 Then
                Txt_Id_Tipo_Fase_Conexao_Terciaria.Text = Phase_Connection_Type_Tertiary
                Fill_Fields_Value_Default(Txt_Id_Tipo_Fase_Conexao_Terciaria, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fase_Conexao_Terciaria.Name, True, "", True, True, False, False, ""), Nothing, "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Selecting all on entry lets the user overwrite the value with one keystroke. It is skipped
    ''' while Localizar is filling the form.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_D_Fixar.GotFocus,
                                                                                Txt_T_Fixar.GotFocus,
                                                                                Txt_D_Angulo.GotFocus,
                                                                                Txt_T_Angulo.GotFocus,
                                                                                Txt_Qt_Fases.GotFocus,
                                                                                Txt_Instalacao.GotFocus,
                                                                                Txt_Descricao.GotFocus,
                                                                                Txt_X1.GotFocus,
                                                                                Txt_X2.GotFocus,
                                                                                Txt_X3.GotFocus
        If ibln_control_search Then
            ' sender is typed as Object, so SelectAll is resolved at run time against the actual
            ' control.
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            ' Get_First_ToUpper rewrites the description when the user leaves the field. This
            ' happens only outside a search load, so loaded text is shown as stored.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    Private Sub Other_Fields_Numeric_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_D_Nox.KeyPress,
                                                                                                Txt_D_Noy.KeyPress,
                                                                                                Txt_T_Nox.KeyPress,
                                                                                                Txt_T_Noy.KeyPress,
                                                                                                Txt_F_Nox.KeyPress,
                                                                                                Txt_F_Noy.KeyPress,
                                                                                                Txt_Indice_Termico.KeyPress,
                                                                                                Txt_Vl_R_At_Primaria.KeyPress,
                                                                                                Txt_Vl_R_At_Secundaria.KeyPress,
                                                                                                Txt_Vl_X_At_Primaria.KeyPress,
                                                                                                Txt_Vl_X_At_Secundaria.KeyPress
        ' All eleven numeric fields share these same Decimal_Only arguments, so changing them here
        ' changes the input rule for every field listed above.
        Decimal_Only(sender, e, 19, 2)
    End Sub

    Private Sub Other_Fields_Numeric_LostFocus(sender As Object, e As EventArgs) Handles Txt_D_Nox.LostFocus,
                                                                                         Txt_D_Noy.LostFocus,
                                                                                         Txt_T_Nox.LostFocus,
                                                                                         Txt_T_Noy.LostFocus,
                                                                                         Txt_F_Nox.LostFocus,
                                                                                         Txt_F_Noy.LostFocus,
                                                                                         Txt_Indice_Termico.LostFocus,
                                                                                         Txt_Vl_R_At_Primaria.LostFocus,
                                                                                         Txt_Vl_R_At_Secundaria.LostFocus,
                                                                                         Txt_Vl_X_At_Primaria.LostFocus,
                                                                                         Txt_Vl_X_At_Secundaria.LostFocus
        If ibln_control_search Then
            ' Format_Number_Tag formats the value on leaving. The GotFocus handler below turns it
            ' back into a plain number, so the two must stay paired.
            Format_Number_Tag(sender)
        End If
    End Sub

    Private Sub Other_Fields_Numeric_GotFocus(sender As Object, e As EventArgs) Handles Txt_D_Nox.GotFocus,
                                                                                        Txt_D_Noy.GotFocus,
                                                                                        Txt_T_Nox.GotFocus,
                                                                                        Txt_T_Noy.GotFocus,
                                                                                        Txt_F_Nox.GotFocus,
                                                                                        Txt_F_Noy.GotFocus,
                                                                                        Txt_Indice_Termico.GotFocus,
                                                                                        Txt_Vl_R_At_Primaria.GotFocus,
                                                                                        Txt_Vl_R_At_Secundaria.GotFocus,
                                                                                        Txt_Vl_X_At_Primaria.GotFocus,
                                                                                        Txt_Vl_X_At_Secundaria.GotFocus

        If ibln_control_search Then
            ' The displayed value is turned back into a plain Double for editing, and text that is
            ' not numeric becomes 0. For example, "abc" becomes "0" when the field is entered.
            sender.Text = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If
    End Sub

    Private Sub Txt_Rule_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Subestacao.TextChanged,
                                                                               Txt_Id_Alimentador.TextChanged,
                                                                               Txt_Id_Tipo_Fase_Conexao_Secundaria.TextChanged,
                                                                               Txt_Id_Tipo_Fase_Conexao_Terciaria.TextChanged

        ' The sender's control name is mapped to a table name. Only the substation case does
        ' anything, and every other sender in the handler list falls through with no effect.
        Dim Table_Name As String = Normalize_Table_Name(sender.Name.ToString)

        Select Case Table_Name
            Case CO_Table_Subestacao
                ' Changing the substation clears the feeder to 0, so a feeder from another
                ' substation is not kept. This assignment raises this same handler again with the
                ' feeder control as sender.
                Txt_Id_Alimentador.Text = 0
        End Select
    End Sub

    Private Sub Other_Fields_Numeric_Transfer_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Vl_X_At_Secundaria.KeyDown,
                                                                                                   Txt_Vl_X_At_Primaria.KeyDown,
                                                                                                   Txt_Vl_R_At_Secundaria.KeyDown,
                                                                                                   Txt_Vl_R_At_Primaria.KeyDown,
                                                                                                   Txt_Indice_Termico.KeyDown,
                                                                                                   Txt_F_Noy.KeyDown,
                                                                                                   Txt_F_Nox.KeyDown,
                                                                                                   Txt_T_Noy.KeyDown,
                                                                                                   Txt_T_Nox.KeyDown,
                                                                                                   Txt_D_Noy.KeyDown,
                                                                                                   Txt_D_Nox.KeyDown
        ' The clipboard text is held here so that it can be checked before anything is written
        ' into the field.
        Dim Text_CLipBourd As String = String.Empty

        With sender
            ' The test is for Control alone, so combinations such as Ctrl+Shift+V fall through
            ' this handler.
            If e.Modifiers = Keys.Control Then
                If e.KeyCode = Keys.V Then

                    ' A paste is accepted only into editable fields, and only when the clipboard
                    ' text as a whole passes IsNumeric. Otherwise the field is left unchanged.
                    If Not .ReadOnly Then
                        If Clipboard.ContainsText Then
                            Text_CLipBourd = Clipboard.GetText()

                            If IsNumeric(Text_CLipBourd) Then
                                .Text = Text_CLipBourd
                            End If
                        End If
                    End If
                ElseIf e.KeyCode = Keys.C Then
                    ' The length check matters because Clipboard.SetText throws on an empty
                    ' string.
                    If sender.Text.ToString.Length > 0 Then Clipboard.SetText(sender.Text)
                End If
            End If
        End With

    End Sub

    ''' <summary>
    ''' Unlike the numeric handler, this one pastes any clipboard text and does not check ReadOnly.
    ''' </summary>
    Private Sub Other_Fields_Text_Transfer_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Nr_Placa.KeyDown
        If e.Modifiers = Keys.Control Then
            If e.KeyCode = Keys.V Then
                If Clipboard.ContainsText Then
                    sender.Text = Clipboard.GetText()
                End If
            ElseIf e.KeyCode = Keys.C Then
                ' The empty-text guard is the same as in the numeric handler, because SetText
                ' rejects an empty string.
                If sender.Text.ToString.Length > 0 Then Clipboard.SetText(sender.Text)
            End If
        End If
    End Sub

    '*********************************************************************************************************************************
    'Entrada: Objeto, Teclas digitadas                                                                                               *
    'Objetivo..: Deixa campo preparado apenas para receber caracteres de fase válidos                                                *
    '*********************************************************************************************************************************
    Private Sub Txt_Rule_X_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_X1.KeyPress, Txt_X2.KeyPress, Txt_X3.KeyPress
        ' Only the key event is passed on, so the filtering rule is the same for X1, X2 and X3 and
        ' does not depend on which field raised it.
        Character_Phase_Only_Valid_KeyPress(e)
    End Sub

    Private Sub Chk_Cia_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Cia.CheckedChanged
        If ibln_control_search Then
            ' The symbology file is recomputed from the record id, the unit type id, the post type
            ' id and the checkbox, with any non-numeric id read as 0. This is the same call
            ' Localizar_Sub_Tabelas makes, but here it is gated by the search flag.
            Txt_Arquivo_Simbologia.Text = Get_Simbology_File_Transformer(CLng(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CLng(IIf(IsNumeric(Txt_Id_Tipo_Unidade_Transformador.Text), Txt_Id_Tipo_Unidade_Transformador.Text, 0)), CLng(IIf(IsNumeric(Txt_Id_Tipo_Posto_Transformacao.Text), Txt_Id_Tipo_Posto_Transformacao.Text, 0)), Chk_Cia.Checked)
        End If
    End Sub

    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(sender As Object, e As EventArgs) Handles Dtp_Dt_Instalacao.ValueChanged,
                                                                                                          Dtp_Carregamento_Ini.ValueChanged,
                                                                                                          Dtp_Carregamento_Fim.ValueChanged,
                                                                                                          Dtp_Dt_Desativacao.ValueChanged
        ' Sends a Right-arrow keystroke to the focused control, so after one date part is picked
        ' the picker moves to the next part. This also fires when code assigns Value, as Localizar
        ' does for the start picker.
        SendKeys.Send("{Right}")
    End Sub

    Private Sub Dtp_Carregamento_Ini_LostFocus(sender As Object, e As EventArgs) Handles Dtp_Carregamento_Ini.LostFocus
        ' Runs the same period call, with argument 3, that Localizar makes after setting the start
        ' date, so both paths apply it identically.
        Get_Period_Between_DateTimePicker(Dtp_Carregamento_Ini, Dtp_Carregamento_Fim, 3)
    End Sub
#End Region

#Region "Subs and Function"
    '*********************************************************************************************************************************
    'Entrada: Nenhum parâmetro                                                                                                       *
    'Objetivo..: Preenche as descrições do transformador, tanto na descricão do cadastro, quando no próprio texto                    *
    '*********************************************************************************************************************************
    Private Sub Self_Description()
        ' The full description is rebuilt only when all four descriptive fields are filled. If any
        ' one is blank, the existing Txt_Descricao is kept.
        If Txt_Ds_Tipo_Transformador.Text.Trim.Length > 0 AndAlso
           Txt_Ds_Tipo_Unidade_Transformador.Text.Trim.Length > 0 AndAlso
           Txt_Ds_Tipo_Potencia_Aparente.Text.Trim.Length > 0 AndAlso
           Txt_Ds_Tipo_Posto_Transformacao.Text.Trim.Length > 0 Then

            ' The output order is type, power, unit, post, which differs from the order of the
            ' checks above. For example, type "T", power "75", unit "U" and post "P" give "T - 75
            ' - U - P".
            Txt_Descricao.Text = Txt_Ds_Tipo_Transformador.Text + " - " +
                                 Txt_Ds_Tipo_Potencia_Aparente.Text + " - " +
                                 Txt_Ds_Tipo_Unidade_Transformador.Text + " - " +
                                 Txt_Ds_Tipo_Posto_Transformacao.Text
        End If

        ' Txt_Texto is always rebuilt, even when parts are blank. For example, installation "123",
        ' X1 "A", X2 "B", an empty X3 and power "75" give "123.AB-75".
        Txt_Texto.Text = Txt_Instalacao.Text + "." + Txt_X1.Text.Trim + Txt_X2.Text.Trim + Txt_X3.Text.Trim + "-" + Txt_Ds_Tipo_Potencia_Aparente.Text.Trim
    End Sub

    Private Sub Self_Number_Phases()
        ' A non-numeric or zero primary type leaves Txt_Qt_Fases and the read-only state of the X
        ' fields as they were.
        If IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Primaria.Text), Txt_Id_Tipo_Fase_Conexao_Primaria.Text, 0) > 0 Then
            With Txt_Qt_Fases
                .Text = Get_Number_Phases(Txt_Id_Tipo_Fase_Conexao_Primaria)

                ' Each X field opens only when the phase count reaches its position. With 2
                ' phases, X1 and X2 are editable and X3 is read-only, and with 0 phases all three
                ' are read-only.
                Txt_X1.ReadOnly = CInt(IIf(IsNumeric(.Text), .Text, 0)) <= 0
                Txt_X2.ReadOnly = CInt(IIf(IsNumeric(.Text), .Text, 0)) <= 1
                Txt_X3.ReadOnly = CInt(IIf(IsNumeric(.Text), .Text, 0)) <= 2
            End With
        End If
    End Sub

    '*********************************************************************************************************************************
    'Entrada: Identificador único                                                                                                    *
    '*********************************************************************************************************************************
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        ' The starting value of -1 is the same value that skips all follow-up below, so the result
        ' of Search fully decides the path.
        Dim lint_result As Integer = -1

        ' This suppresses the focus, format and checkbox handlers while Search writes into the
        ' controls. The flag is set back to True further down whatever the result was.
        ibln_control_search = False

        ' The view name is used when one is set, otherwise the table name. A result of 1 runs the
        ' record-derived steps, 0 takes the empty-table path, and a negative result skips both.
        lint_result = Search(Me, ictrl_Fields_Control_Search, IIf(istr_view_name.Trim.Length = 0, istr_table_name, istr_view_name), Id, istr_criterion_owner, Navigate_Type, "", False)

        If lint_result > -1 Then
            If lint_result = 1 Then
                ' The loaded id is kept in idbl_ctrl_ids, and a non-numeric Txt_Id is stored as 0.
                idbl_ctrl_ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

                ' These run only after Search has filled the fields they read. The phase count
                ' also sets which X fields can be edited.
                Self_Number_Phases()

                Self_Description()

                '#SHEMA_ELETRICO
                If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Ligacao_Interna_Transformador.Text), Txt_Id_Tipo_Ligacao_Interna_Transformador.Text, 0)) > 0 Then
                    ' The schema picture is loaded only when an internal connection type id
                    ' greater than zero is present. Otherwise Pbx_Esquema is not changed here.
                    Get_PictureBox(Txt_Id_Tipo_Ligacao_Interna_Transformador.Text, Txt_Id_Tipo_Ligacao_Interna_Transformador.Name, Pbx_Esquema, CO_PictureBox_Image_Schema, "", "")
                End If

                ' After a record is loaded, the notable point id is locked and shown with a
                ' read-only colour.
                Txt_Id_Ponto_Notavel.ReadOnly = True
                Txt_Id_Ponto_Notavel.BackColor = SystemColors.ButtonFace
            ElseIf lint_result = 0 Then
                'Se a tabela estiver em branco, e a tabela principal estiver vazia, então habilita campo [id], para informar o primeiro valor
                If Txt_Id.Enabled Then
                    ' This applies only when Txt_Id is enabled: the id is set to 0 and focused so
                    ' that the user can type the first value.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            ' The toolbar buttons are reset for results 0 and 1, but not for a negative result.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        If istr_criterion_owner.Trim.Length > 0 Then
            ' When an owner criterion is set, the id field is locked whatever Search returned.
            Txt_Id.Enabled = False
        End If

        ' From here on the field handlers react to user edits again.
        ibln_control_search = True

        ' Clearing this flag marks the form as being out of new-record mode after any search.
        ibln_ctrl_new = False

        Dtp_Dt_Instalacao.Enabled = False

        ' The start date is taken from the database server clock. Assigning Value raises
        ' ValueChanged, which sends the Right keystroke from the picker handler.
        Dtp_Carregamento_Ini.Value = Get_Date_Hour_MySQL()
        Get_Period_Between_DateTimePicker(Dtp_Carregamento_Ini, Dtp_Carregamento_Fim, 3)
    End Sub

    '*********************************************************************************************************************************
    'Entrada: Id e nome da tabela que se quer buscar valores                                                                         *
    'Objetivo..: Localiza registros nas sub tabelas com filtros específicos                                                          *
    '*********************************************************************************************************************************
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String, Optional ByVal Column_Name As String = "")
        ' Backticks are stripped from the table name used for lookup. When Column_Name is blank
        ' the table name, backticks included, is used instead, and "Txt_" is removed from
        ' whichever value is chosen. For example, "Txt_Id_Tipo" becomes "Id_Tipo".
        Dim larr_Control() As Control = Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, True, False, IIf(Column_Name.Trim.Length > 0, Column_Name, Table_Name).Replace("Txt_", ""))

        ' Search_Sub_Table_Default fills the controls gathered above for this id, using
        ' CO_Navigate_Broad.
        Search_Sub_Table_Default(Id, Table_Name, larr_Control, "", CO_Navigate_Broad, "", "", Nothing)

        ' Only the unit type and post type tables feed the symbology file, so only those two
        ' recompute it. The name is lowercased here but keeps any backticks, and unlike the
        ' checkbox handler this recompute is not gated by the search flag.
        If Table_Name.ToLower = CO_Table_Tipo_Unidade_Transformador OrElse
           Table_Name.ToLower = CO_Table_Tipo_Posto_Transformacao Then
            Txt_Arquivo_Simbologia.Text = Get_Simbology_File_Transformer(CLng(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CLng(IIf(IsNumeric(Txt_Id_Tipo_Unidade_Transformador.Text), Txt_Id_Tipo_Unidade_Transformador.Text, 0)), CLng(IIf(IsNumeric(Txt_Id_Tipo_Posto_Transformacao.Text), Txt_Id_Tipo_Posto_Transformacao.Text, 0)), Chk_Cia.Checked)
        End If
    End Sub

    ''' <summary>
    ''' Add_Dwg_Carregamento addresses cells by these column names, so this must run first, and
    ''' renaming a column here breaks that method. Existing rows are cleared.
    ''' </summary>
    Private Sub Initialize_DataGrid_Sem_Dados()
        With Dwg_Carregamento
            .ColumnCount = 9

            .Columns(0).Name = "ano_mes_referencia"
            .Columns(0).HeaderText = "Referência"
            .Columns(0).ValueType = GetType(Double)
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            .Columns(1).Name = "kwh"
            .Columns(1).HeaderText = "kWh"
            .Columns(1).ValueType = GetType(Double)
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            .Columns(2).Name = "kwh_util"
            .Columns(2).HeaderText = "kWh Total"
            .Columns(2).ValueType = GetType(Double)
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            .Columns(3).Name = "int_total"
            .Columns(3).HeaderText = "Injetado"
            .Columns(3).ValueType = GetType(Double)
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            .Columns(4).Name = "potencia"
            .Columns(4).HeaderText = "Potência"
            .Columns(4).ValueType = GetType(Double)
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            .Columns(5).Name = "kva"
            .Columns(5).HeaderText = "kVA"
            .Columns(5).ValueType = GetType(Double)
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(6).Name = "percentual"
            .Columns(6).HeaderText = "Percentual"
            .Columns(6).ValueType = GetType(Double)
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(7).Name = "qtde"
            .Columns(7).HeaderText = "Qtde"
            .Columns(7).ValueType = GetType(Double)
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(8).Name = "validacao"
            .Columns(8).HeaderText = "Validação"
            .Columns(8).ValueType = GetType(String)
            .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            ' Column widths follow the cell contents, so long formatted numbers or validation
            ' texts widen their columns.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing
            .Rows.Clear()
        End With
    End Sub

    Private Sub Add_Dwg_Carregamento(ByVal Reference As Integer, ByVal kWh As Double, ByVal kWh_Total As Double, ByVal kWh_Injetado As Double, Optional ByVal qtde_uc As Double = 0)
        ' Power in kVA is derived from the total kWh only. The injected and plain kWh values are
        ' displayed but do not affect the percentage.
        Dim ldbl_potencia As Double = Calculate_kWh_To_kVA(kWh_Total)
        ' The ratio is rounded to two decimals before being multiplied by 100, so the percentage
        ' has whole-point resolution: 0.8533 becomes 85.00. A blank or zero rated kVA makes the
        ' Double division give Infinity, or NaN when the power is also 0. The validation bands
        ' are: 120 or more is "Crítico", above 80 is "Acima dos 80%", below 20 is "Abaixo dos
        ' 20%", and anything else is "Normal". So 60 kVA on a 75 kVA unit gives 80.00 and
        ' "Normal", Infinity gives "Crítico", and NaN gives "Normal".
        Dim ldbl_percentual As Double = Math.Round(ldbl_potencia / CDbl(IIf(IsNumeric(Txt_Vl_Tipo_Potencia_Aparente.Text), Txt_Vl_Tipo_Potencia_Aparente.Text, 0)), 2)

        Try
            With Dwg_Carregamento
                ' The added row is addressed as NewRowIndex - 1, which relies on the grid keeping
                ' its new-row placeholder as the last row.
                .Rows.Add("0")

                'Referência
                .Rows(.NewRowIndex - 1).Cells("ano_mes_referencia").Value = Reference

                'kWh
                .Rows(.NewRowIndex - 1).Cells("kwh").Value = Format(kWh, "#0")

                'kWh Total
                .Rows(.NewRowIndex - 1).Cells("kwh_util").Value = Format(kWh_Total, "#0")

                'Injetado
                .Rows(.NewRowIndex - 1).Cells("int_total").Value = Format(kWh_Injetado, "#0")

                'Potência
                .Rows(.NewRowIndex - 1).Cells("potencia").Value = Format(Math.Round(ldbl_potencia, 2), "#,##0.00")

                'kVA
                .Rows(.NewRowIndex - 1).Cells("kva").Value = CDbl(IIf(IsNumeric(Txt_Vl_Tipo_Potencia_Aparente.Text), Txt_Vl_Tipo_Potencia_Aparente.Text, 0))

                'Percentual
                .Rows(.NewRowIndex - 1).Cells("percentual").Value = Format(Math.Round(ldbl_percentual * 100, 2), "#,##0.00")

                'Qtde
                .Rows(.NewRowIndex - 1).Cells("qtde").Value = Format(qtde_uc, "#,##0.00")

                'Validação
                .Rows(.NewRowIndex - 1).Cells("validacao").Value = IIf(ldbl_percentual * 100 >= 120, "Crítico", IIf(ldbl_percentual * 100 > 80, "Acima dos 80%", IIf(ldbl_percentual * 100 < 20, "Abaixo dos 20%", "Normal")))

                ' Update repaints the grid so that the new row appears immediately.
                .Update()
            End With
        Catch ex As Exception
            ' Any exception while filling the cells only shows its message. The row already added
            ' stays in the grid with whatever cells were set.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region
End Class
