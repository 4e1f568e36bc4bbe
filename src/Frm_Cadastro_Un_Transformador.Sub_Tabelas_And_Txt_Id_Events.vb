' Wires the transformer unit form's lookup fields to shared helpers that search, register,
' navigate and refill the related tables, and adds printing, grid export and an audit view for the
' current unit. Most handlers act only while ibln_control_search is set. Each id box stores its
' value in idbl_ctrl_ids when it gets focus, and the lost-focus handlers compare against it so an
' unchanged id causes no new query. Buttons and id boxes are paired by swapping one name prefix
' constant for another. A change of unit type or post type recomputes the symbology file name.
Imports System.Math
Imports Falcon_Dic
Imports Falcon_Sup
Partial Public Class Frm_Cadastro_Un_Transformador
    Inherits System.Windows.Forms.Form

#Region "Constants"

#End Region

#Region "Attributes"
#End Region

#Region "Controls"
#End Region

#Region "Operational"
#Region "File Menu"
#Region "Imprimir Arquivo"
    ''' <summary>
    ''' The print filter uses 0 for the unit when Txt_Id is not numeric. Both pickers are turned
    ''' into yyyyMM numbers, and BETWEEN includes both ends, so whole months are compared and the
    ''' day chosen in a picker has no effect.
    ''' </summary>
    Private Sub Tsp_Un_Consumidor_Tsb_Imprime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Un_Consumidor_Tsb_Imprime.Click
        ' Prints, through the listing print, the rows the loading grid sums: the installation's
        ' billing rows in the months of the two pickers.
        Falcon_Rel.mod_Impressao.Imprimir_Listagem_Cadastros(Me, Clas_Main.Integracao.BD_Falcon, "un_consumidor_dft", "`id_un_transformador` = " & CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) & " AND `ano_mes_referencia` BETWEEN " & Format(Dtp_Carregamento_Ini.Value, "yyyyMM") & " AND " & Format(Dtp_Carregamento_Fim.Value, "yyyyMM"))
    End Sub
#End Region

#Region "Exporta Arquivo"
    Private Sub Tsp_Un_Consumidor_Tsb_Exporta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Un_Consumidor_Tsb_Exporta.Click
        ' Exports the loading grid as it is shown on screen, so it matches the rows that printing
        ' filters by the same unit and months.
        Export_DataGridView(Me.Dwg_Carregamento)
    End Sub
#End Region
#End Region

#Region "Status Bar"
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' IIf evaluates both branches before choosing one. The audit view gets the id text when it
        ' is numeric and 0 otherwise, so a blank or edited id box still opens the view.
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, Me.istr_table_name, IIf(Microsoft.VisualBasic.IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), "")
    End Sub
#End Region

#Region "Search Sub Tables"
#Region "Search"
    ''' <summary>
    ''' This handler must stay Public because Txt_Id_Sub_Tabelas_KeyDown calls it by name at run
    ''' time. The button's name picks the sub-table, and the criterion helper narrows the search in
    ''' the context of this form.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Btn_Localiza_Situacao_Un_Transformador.Click,
            Btn_Localiza_Proprietario.Click,
            Btn_Localiza_Subestacao.Click,
            Btn_Localiza_Regiao.Click,
            Btn_Localiza_Conjunto_Eletrico.Click,
            Btn_Localiza_Alimentador.Click,
            Btn_Localiza_Tipo_Unidade.Click,
            Btn_Localiza_Tipo_Transformador.Click,
            Btn_Localiza_Tipo_Posto_Transformacao.Click,
            Btn_Localiza_Tipo_Configuracao_Circuito.Click,
            Btn_Localiza_Tipo_Ligacao_Interna_Transformador.Click,
            Btn_Localiza_Tipo_Fase_Conexao_Primaria.Click,
            Btn_Localiza_Tipo_Fase_Conexao_Secundaria.Click,
            Btn_Localiza_Tipo_Fase_Conexao_Terciaria.Click,
            Btn_Localiza_Tipo_Potencia_Aparente.Click,
            Btn_Localiza_Tipo_Corrente.Click,
            Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Click,
            Btn_Localiza_Interrupcao_Assimetrica.Click,
            Btn_Localiza_Tipo_Unidade_Transformador.Click,
            Btn_Localiza_Un_Seccionador.Click
        ' Sends sender.Name so the shared search can work out which sub-table and which form
        ' fields belong to the clicked button.
        Clas_Objetos.Search_Sub_Table_Click(Me, sender, Get_Criterion_Un_Transformador_Search_Sub_Tables(Me, sender), Falcon_Sup.Clas_Main.Integracao.BD_Falcon, sender.Name, True)
    End Sub
#End Region

#Region "Cadastro"
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Btn_Cadastro_Situacao_Un_Transformador.Click,
            Btn_Cadastro_Proprietario.Click,
            Btn_Cadastro_Subestacao.Click,
            Btn_Cadastro_Regiao.Click,
            Btn_Cadastro_Conjunto_Eletrico.Click,
            Btn_Cadastro_Alimentador.Click,
            Btn_Cadastro_Tipo_Unidade.Click,
            Btn_Cadastro_Tipo_Transformador.Click,
            Btn_Cadastro_Tipo_Posto_Transformacao.Click,
            Btn_Cadastro_Tipo_Configuracao_Circuito.Click,
            Btn_Cadastro_Tipo_Ligacao_Interna_Transformador.Click,
            Btn_Cadastro_Tipo_Fase_Conexao_Primaria.Click,
            Btn_Cadastro_Tipo_Fase_Conexao_Secundaria.Click,
            Btn_Cadastro_Tipo_Fase_Conexao_Terciaria.Click,
            Btn_Cadastro_Tipo_Potencia_Aparente.Click,
            Btn_Cadastro_Tipo_Corrente.Click,
            Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Click,
            Btn_Cadastro_Interrupcao_Assimetrica.Click,
            Btn_Cadastro_Tipo_Unidade_Transformador.Click,
            Btn_Cadastro_Un_Seccionador.Click
        ' Call_Forms carries the selected id and the owner criterion to the registration form
        ' opened by Call_Form.
        Dim obj_call_Form As New Falcon_Dic.Clas_Forms.Call_Forms
        Dim Ctrl_Id_Sub_Table As TextBox = Nothing

        ' Swaps the registration-button prefix for the id text-box prefix to find the paired id
        ' box. Controls.Find with True also searches nested containers, and the last TextBox found
        ' wins.
        For Each cnt_control As Control In Me.Controls.Find(sender.Name.ToString.Replace(Falcon_Dic.Clas_Objetos.CO_Button_Registration, Falcon_Dic.Clas_Objetos.CO_TextBox_Id), True)
            Dim txt_Control As TextBox = cnt_control
            If (TypeOf (txt_Control) Is TextBox) Then
                Ctrl_Id_Sub_Table = txt_Control
            End If
        Next

        ' This line needs the pair found above. A blank or non-numeric id opens the registration
        ' form with id 0.
        obj_call_Form.Id = CDbl(IIf(Microsoft.VisualBasic.IsNumeric(Ctrl_Id_Sub_Table.Text), Ctrl_Id_Sub_Table.Text, 0))
        ' The registration form gets the same criterion that the search button uses, so both show
        ' the same subset of rows.
        obj_call_Form.Criterion_Owner = Get_Criterion_Un_Transformador_Search_Sub_Tables(Me, sender)
        Call_Form(Me, sender, obj_call_Form)
    End Sub
#End Region
#End Region

#Region "Navigation Sub Tables"
#Region "Refresh and Navigate"
    ''' <summary>
    ''' One handler serves the first, next, previous and last buttons of every sub-table. The shared
    ''' navigation works out the direction and the table from the button name.
    ''' </summary>
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Btn_Reg_Pri_Situacao_Un_Transformador.Click, Btn_Reg_Prox_Situacao_Un_Transformador.Click, Btn_Reg_Ant_Situacao_Un_Transformador.Click, Btn_Reg_Ult_Situacao_Un_Transformador.Click,
            Btn_Reg_Pri_Proprietario.Click, Btn_Reg_Prox_Proprietario.Click, Btn_Reg_Ant_Proprietario.Click, Btn_Reg_Ult_Proprietario.Click,
            Btn_Reg_Pri_Subestacao.Click, Btn_Reg_Prox_Subestacao.Click, Btn_Reg_Ant_Subestacao.Click, Btn_Reg_Ult_Subestacao.Click,
            Btn_Reg_Pri_Regiao.Click, Btn_Reg_Prox_Regiao.Click, Btn_Reg_Ant_Regiao.Click, Btn_Reg_Ult_Regiao.Click,
            Btn_Reg_Pri_Alimentador.Click, Btn_Reg_Pri_Conjunto_Eletrico.Click,
            Btn_Reg_Prox_Alimentador.Click, Btn_Reg_Ant_Alimentador.Click, Btn_Reg_Ult_Alimentador.Click,
            Btn_Reg_Prox_Conjunto_Eletrico.Click, Btn_Reg_Ant_Conjunto_Eletrico.Click, Btn_Reg_Ult_Conjunto_Eletrico.Click,
            Btn_Reg_Pri_Tipo_Unidade.Click, Btn_Reg_Prox_Tipo_Unidade.Click, Btn_Reg_Ant_Tipo_Unidade.Click, Btn_Reg_Ult_Tipo_Unidade.Click,
            Btn_Reg_Pri_Tipo_Transformador.Click, Btn_Reg_Prox_Tipo_Transformador.Click, Btn_Reg_Ant_Tipo_Transformador.Click, Btn_Reg_Ult_Tipo_Transformador.Click,
            Btn_Reg_Pri_Tipo_Posto_Transformacao.Click, Btn_Reg_Prox_Tipo_Posto_Transformacao.Click, Btn_Reg_Ant_Tipo_Posto_Transformacao.Click, Btn_Reg_Ult_Tipo_Posto_Transformacao.Click,
            Btn_Reg_Pri_Tipo_Configuracao_Circuito.Click, Btn_Reg_Prox_Tipo_Configuracao_Circuito.Click, Btn_Reg_Ant_Tipo_Configuracao_Circuito.Click, Btn_Reg_Ult_Tipo_Configuracao_Circuito.Click,
            Btn_Reg_Pri_Tipo_Ligacao_Interna_Transformador.Click, Btn_Reg_Prox_Tipo_Ligacao_Interna_Transformador.Click, Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador.Click, Btn_Reg_Ult_Tipo_Ligacao_Interna_Transformador.Click,
            Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria.Click, Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria.Click, Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria.Click, Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria.Click,
            Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria.Click, Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria.Click, Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria.Click, Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria.Click,
            Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria.Click, Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria.Click, Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria.Click, Btn_Reg_Ult_Tipo_Fase_Conexao_Terciaria.Click,
            Btn_Reg_Pri_Tipo_Potencia_Aparente.Click, Btn_Reg_Prox_Tipo_Potencia_Aparente.Click, Btn_Reg_Ant_Tipo_Potencia_Aparente.Click, Btn_Reg_Ult_Tipo_Potencia_Aparente.Click,
            Btn_Reg_Pri_Tipo_Corrente.Click, Btn_Reg_Prox_Tipo_Corrente.Click, Btn_Reg_Ant_Tipo_Corrente.Click, Btn_Reg_Ult_Tipo_Corrente.Click,
            Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Click, Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Click, Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Click, Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Click,
            Btn_Reg_Pri_Interrupcao_Assimetrica.Click, Btn_Reg_Prox_Interrupcao_Assimetrica.Click, Btn_Reg_Ant_Interrupcao_Assimetrica.Click, Btn_Reg_Ult_Interrupcao_Assimetrica.Click,
            Btn_Reg_Pri_Tipo_Unidade_Transformador.Click, Btn_Reg_Prox_Tipo_Unidade_Transformador.Click, Btn_Reg_Ant_Tipo_Unidade_Transformador.Click, Btn_Reg_Ult_Tipo_Unidade_Transformador.Click,
            Btn_Reg_Pri_Un_Seccionador.Click, Btn_Reg_Prox_Un_Seccionador.Click, Btn_Reg_Ant_Un_Seccionador.Click, Btn_Reg_Ult_Un_Seccionador.Click
        ' Collects the form fields for this sub-table, which Navigate_Sub_Tables then fills with
        ' the record it moves to.
        Dim ctrl_fields_sub_tables As Control() = Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, sender.name, False, "", True, True, True, False, "")
        Clas_Objetos.Navigate_Sub_Tables(sender, ctrl_fields_sub_tables, Get_Criterion_Un_Transformador_Search_Sub_Tables(Me, sender), "", Nothing)
        ' Only unit-type and post-type navigation changes the inputs of the symbology file, so
        ' only those two tables trigger a recompute. The button name is normalized to a table name
        ' first and then compared in lower case.
        If (Falcon_Sup.Mod_Head.Normalize_Table_Name_Special(sender.name.ToString).ToLower = Clas_Objetos.CO_Table_Tipo_Unidade_Transformador OrElse Falcon_Sup.Mod_Head.Normalize_Table_Name_Special(sender.name.ToString).ToLower = Clas_Objetos.CO_Table_Tipo_Posto_Transformacao) Then
            ' Each id passed here is 0 when its box is not numeric, and Chk_Cia adds the fourth
            ' input. The result overwrites Txt_Arquivo_Simbologia without checking it first.
            Me.Txt_Arquivo_Simbologia.Text = Get_Simbology_File_Transformer(IIf(Microsoft.VisualBasic.IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), IIf(Microsoft.VisualBasic.IsNumeric(Me.Txt_Id_Tipo_Unidade_Transformador.Text), Me.Txt_Id_Tipo_Unidade_Transformador.Text, 0), IIf(Microsoft.VisualBasic.IsNumeric(Me.Txt_Id_Tipo_Posto_Transformacao.Text), Me.Txt_Id_Tipo_Posto_Transformacao.Text, 0), Me.Chk_Cia.Checked)
        End If
    End Sub
#End Region

#Region "Search and Fill"
    ''' <summary>
    ''' The primary, secondary and tertiary phase boxes are not in this list.
    ''' Txt_Id_Phase_Voltage_LostFocus handles them, with different field-collection flags.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Txt_Id_Situacao_Un_Transformador.LostFocus,
            Txt_Id_Proprietario.LostFocus,
            Txt_Id_Subestacao.LostFocus,
            Txt_Id_Distribuidora.LostFocus,
            Txt_Id_Regiao.LostFocus,
            Txt_Id_Conjunto_Eletrico.LostFocus,
            Txt_Id_Alimentador.LostFocus,
            Txt_Id_Tipo_Unidade.LostFocus,
            Txt_Id_Tipo_Transformador.LostFocus,
            Txt_Id_Tipo_Posto_Transformacao.LostFocus,
            Txt_Id_Tipo_Configuracao_Circuito.LostFocus,
            Txt_Id_Tipo_Ligacao_Interna_Transformador.LostFocus,
            Txt_Id_Tipo_Potencia_Aparente.LostFocus,
            Txt_Id_Tipo_Corrente.LostFocus,
            Txt_Id_Tipo_Capacidade_Elo_Fusivel.LostFocus,
            Txt_Id_Interrupcao_Assimetrica.LostFocus,
            Txt_Id_Tipo_Unidade_Transformador.LostFocus,
            Txt_Id_Un_Seccionador.LostFocus
        Dim str_file_name As String = String.Empty
        ' While ibln_control_search is off, leaving an id box does nothing, so filling the form
        ' from code does not start lookups.
        If (ibln_control_search) Then
            With sender
                If Not (.ReadOnly) Then
                    ' Only a positive number searches. Blank, zero, negative or non-numeric text
                    ' falls to the Else branch and clears the related fields; for example "abc"
                    ' becomes 0 and clears them.
                    If (CDbl(IIf(IsNumeric(.Text), .Text, 0)) > 0) Then

                        ' idbl_ctrl_ids holds the value the box had when it got focus. If the user
                        ' typed the same id again, for example 7 then 7, no query runs.
                        If (idbl_ctrl_ids <> CDbl(.Text)) Then
                            ' Fields are collected with the first flag True here, unlike in
                            ' navigation, and then filled from the sub-table row that matches the
                            ' typed id under the form's criterion.
                            Clas_Objetos.Search_Sub_Table_LostFocus(Me, sender, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, .Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Transformador_Search_Sub_Tables(Me, sender), "")

                            ' Same table test as in navigation: only a new unit type or post type
                            ' can change the symbology file name.
                            If (Falcon_Sup.Mod_Head.Normalize_Table_Name_Special(sender.name.ToString).ToLower = Clas_Objetos.CO_Table_Tipo_Unidade_Transformador OrElse Falcon_Sup.Mod_Head.Normalize_Table_Name_Special(sender.name.ToString).ToLower = Clas_Objetos.CO_Table_Tipo_Posto_Transformacao) Then
                                str_file_name = Get_Simbology_File_Transformer(IIf(Microsoft.VisualBasic.IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), IIf(Microsoft.VisualBasic.IsNumeric(Me.Txt_Id_Tipo_Unidade_Transformador.Text), Me.Txt_Id_Tipo_Unidade_Transformador.Text, 0), IIf(Microsoft.VisualBasic.IsNumeric(Me.Txt_Id_Tipo_Posto_Transformacao.Text), Me.Txt_Id_Tipo_Posto_Transformacao.Text, 0), Me.Chk_Cia.Checked)
                                ' The names are compared trimmed and in any case, so a name that
                                ' differs only in spaces or case does not rewrite the box or raise
                                ' its TextChanged event.
                                If str_file_name.Trim.ToLower <> Txt_Arquivo_Simbologia.Text.Trim.ToLower Then
                                    Txt_Arquivo_Simbologia.Text = str_file_name
                                End If
                            End If
                        End If

                    Else
                        Falcon_Sup.Mod_Head.Fields_Clear(Me, sender)
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other id boxes, this one does not check idbl_ctrl_ids. Every time a positive id
    ''' loses focus, the position is looked up again.
    ''' </summary>
    Private Sub Txt_Id_Ponto_Notavel_LostFoscus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Ponto_Notavel.LostFocus
        If (ibln_control_search) Then
            If (CDbl(IIf(IsNumeric(Me.Txt_Id_Ponto_Notavel.Text), Me.Txt_Id_Ponto_Notavel.Text, 0)) > 0) Then
                ' The position comes from the single-argument overload, which takes the notable
                ' point only and ignores the sectionalizer.
                Me.Txt_Posicao.Text = Get_Position_Medium_Voltage_Segment(CDbl(Me.Txt_Id_Ponto_Notavel.Text))
                ' A position of 0 or a non-numeric result stops here and does not press the
                ' source-node button.
                If CInt(IIf(IsNumeric(Me.Txt_Posicao.Text), Me.Txt_Posicao.Text, 0)) > 0 Then
                    If Not Me.Txt_Id_Ponto_Notavel.ReadOnly Then
                        ' PerformClick runs the source-node button's handler only when the notable
                        ' point is editable, so a read-only form does not change its source node
                        ' on leaving the box.
                        Me.Btn_No_Fonte.PerformClick()

                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Any position the user typed is replaced here with the computed one. Leaving the box
    ''' therefore acts as a recalculation trigger, not as input.
    ''' </summary>
    Private Sub Txt_Posicao_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Posicao.LostFocus

        If (ibln_control_search) Then
            If (CDbl(IIf(IsNumeric(Me.Txt_Id_Ponto_Notavel.Text), Me.Txt_Id_Ponto_Notavel.Text, 0)) > 0) Then
                ' A positive sectionalizer id selects the two-argument overload. For example,
                ' sectionalizer 5 with notable point 9 calls it with (5, 9). Without a
                ' sectionalizer, only the point is used.
                If (CLng(IIf(IsNumeric(Me.Txt_Id_Un_Seccionador.Text), Me.Txt_Id_Un_Seccionador.Text, 0)) > 0) Then
                    Me.Txt_Posicao.Text = Get_Position_Medium_Voltage_Segment(CLng(IIf(IsNumeric(Me.Txt_Id_Un_Seccionador.Text), Me.Txt_Id_Un_Seccionador.Text, 0)), CLng(IIf(IsNumeric(Me.Txt_Id_Ponto_Notavel.Text), Me.Txt_Id_Ponto_Notavel.Text, 0)))
                Else
                    Me.Txt_Posicao.Text = Get_Position_Medium_Voltage_Segment(CDbl(Me.Txt_Id_Ponto_Notavel.Text))
                End If
                ' Runs after Txt_Posicao is set, so the notable-point fields are filled using the
                ' position just computed.
                Fill_Fields_In_Notable_Point()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Handles the three phase-connection id boxes. They pass their own name as the last argument
    ''' so the shared helper fills only that phase's fields and not those of its two neighbours.
    ''' </summary>
    Private Sub Txt_Id_Phase_Voltage_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Fase_Conexao_Primaria.LostFocus,
                                                                                                             Txt_Id_Tipo_Fase_Conexao_Secundaria.LostFocus,
                                                                                                             Txt_Id_Tipo_Fase_Conexao_Terciaria.LostFocus

        If (ibln_control_search) Then


            With sender
                If Not (.ReadOnly) Then
                    If (CDbl(IIf(IsNumeric(.Text), .Text, 0)) > 0) Then

                        If (idbl_ctrl_ids <> CDbl(.Text)) Then
                            ' This path does not clear fields when the id is 0 or non-numeric, so
                            ' the old description stays shown.
                            Clas_Objetos.Search_Sub_Table_LostFocus(Me, sender, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, .Name, False, "", True, True, True, False, sender.name), Get_Criterion_Un_Transformador_Search_Sub_Tables(Me, sender), "")
                        End If

                    End If
                End If

            End With
        End If
    End Sub
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If (ibln_control_search) Then
            With sender
                If Not (.ReadOnly) Then
                    ' A positive changed id loads that unit through Localizar. A non-positive or
                    ' non-numeric value does not search.
                    If (IIf(IsNumeric(.Text), .Text, 0) > 0) Then
                        If (idbl_ctrl_ids <> CDbl(.text)) Then
                            Localizar(CDbl(.Text), "")
                        End If
                    Else
                        ' Only an empty box is reset to "0". Text such as "-3" or "x" stays as
                        ' typed.
                        If (.Text.ToString.Trim.Length = 0) Then
                            .Text = "0"
                        End If
                    End If
                End If
            End With
        End If
    End Sub
    ''' <summary>
    ''' Finds the unit that owns the typed installation. On an existing record it jumps to that
    ''' unit; on a new record it rejects an installation that is already in use.
    ''' </summary>
    Private Sub Txt_Instalacao_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Instalacao.LostFocus
        Dim dbl_id As Double = 0
        If (ibln_control_search) Then
            With sender
                If Not (.ReadOnly) Then
                    If (.Text.Trim.Length > 0) Then
                        ' dbl_id is 0 or less when no unit has this installation, and both
                        ' branches below rely on that.
                        dbl_id = Get_Id_Un_Transformer_By_Installation(.Text)

                        ' ibln_ctrl_new decides the meaning of a hit: when editing, a hit is a
                        ' jump target; when inserting, it is a duplicate.
                        If (Not Me.ibln_ctrl_new) Then
                            If (dbl_id > 0) Then
                                If (dbl_id <> CDbl(Me.Txt_Id.Text)) Then
                                    ' Stores the id being left before Txt_Id is overwritten. For
                                    ' example, editing unit 12 and typing an installation of unit
                                    ' 40 sets idbl_ctrl_ids to 12, Txt_Id to 40, and then loads
                                    ' 40.
                                    idbl_ctrl_ids = CDbl(Me.Txt_Id.Text)
                                    Me.Txt_Id.Text = dbl_id
                                    ' Compared with the id just replaced, so the new unit is
                                    ' always loaded.
                                    If (idbl_ctrl_ids <> CDbl(Me.Txt_Id.Text)) Then
                                        Localizar(CDbl(Me.Txt_Id.Text), "")
                                    End If
                                End If
                            Else
                                MessageBox.Show("Unidade Transformador:" & vbCrLf & vbCrLf & "A instalação " & .Text & " não existe!" & vbCrLf & vbCrLf & " Tente Outro.", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                ' After the warning, the current unit is reloaded, which puts back
                                ' the fields shown for that unit. An unsaved id of 0 reloads
                                ' nothing.
                                If (CDbl(Me.Txt_Id.Text) > 0) Then
                                    Localizar(CDbl(Me.Txt_Id.Text), "")
                                End If
                            End If
                        Else
                            If (dbl_id > 0) Then
                                MessageBox.Show("Unidade Transformador:" & vbCrLf & vbCrLf & "A instalação " & .Text & " já existe!" & vbCrLf & vbCrLf & "Código: " & dbl_id & vbCrLf & vbCrLf & "Tente Outro.", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                                ' Clears the duplicate installation and puts focus back so the
                                ' user must type another one before going on.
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
    ''' Covers every id box, Txt_Id, Txt_Posicao and the notable point. Their lost-focus handlers,
    ''' or the skipped comparison, rely on the value saved here.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Txt_Id_Situacao_Un_Transformador.GotFocus,
            Txt_Id_Proprietario.GotFocus,
            Txt_Id_Subestacao.GotFocus,
            Txt_Id_Distribuidora.GotFocus,
            Txt_Id.GotFocus,
            Txt_Id_Regiao.GotFocus,
            Txt_Id_Conjunto_Eletrico.GotFocus,
            Txt_Id_Alimentador.GotFocus,
            Txt_Id_Tipo_Unidade.GotFocus,
            Txt_Id_Tipo_Transformador.GotFocus,
            Txt_Id_Tipo_Posto_Transformacao.GotFocus,
            Txt_Id_Tipo_Configuracao_Circuito.GotFocus,
            Txt_Id_Tipo_Ligacao_Interna_Transformador.GotFocus,
            Txt_Id_Tipo_Fase_Conexao_Primaria.GotFocus,
            Txt_Id_Tipo_Fase_Conexao_Secundaria.GotFocus,
            Txt_Id_Tipo_Fase_Conexao_Terciaria.GotFocus,
            Txt_Id_Tipo_Potencia_Aparente.GotFocus,
            Txt_Id_Tipo_Corrente.GotFocus,
            Txt_Id_Tipo_Capacidade_Elo_Fusivel.GotFocus,
            Txt_Id_Interrupcao_Assimetrica.GotFocus,
            Txt_Id_Tipo_Unidade_Transformador.GotFocus,
            Txt_Id_Un_Seccionador.GotFocus,
            Txt_Posicao.GotFocus,
            Txt_Id_Ponto_Notavel.GotFocus
        If (ibln_control_search) Then
            With sender
                If Not (.ReadOnly) Then
                    ' Selects all the text so typing replaces the whole id.
                    .SelectAll()
                    ' Saves the value on entry, with 0 for non-numeric text. The lost-focus
                    ' handlers compare against it so an unchanged id does not search again.
                    idbl_ctrl_ids = IIf(IsNumeric(.Text), .Text, 0)
                End If
            End With
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Txt_Id_Situacao_Un_Transformador.KeyPress,
            Txt_Id_Proprietario.KeyPress,
            Txt_Id_Subestacao.KeyPress,
            Txt_Id_Distribuidora.KeyPress,
            Txt_Id.KeyPress,
            Txt_Id_Regiao.KeyPress,
            Txt_Id_Conjunto_Eletrico.KeyPress,
            Txt_Id_Alimentador.KeyPress,
            Txt_Id_Tipo_Unidade.KeyPress,
            Txt_Id_Tipo_Transformador.KeyPress,
            Txt_Id_Tipo_Posto_Transformacao.KeyPress,
            Txt_Id_Tipo_Configuracao_Circuito.KeyPress,
            Txt_Id_Tipo_Ligacao_Interna_Transformador.KeyPress,
            Txt_Id_Tipo_Fase_Conexao_Primaria.KeyPress,
            Txt_Id_Tipo_Fase_Conexao_Secundaria.KeyPress,
            Txt_Id_Tipo_Fase_Conexao_Terciaria.KeyPress,
            Txt_Id_Tipo_Potencia_Aparente.KeyPress,
            Txt_Id_Tipo_Corrente.KeyPress,
            Txt_Id_Tipo_Capacidade_Elo_Fusivel.KeyPress,
            Txt_Id_Interrupcao_Assimetrica.KeyPress,
            Txt_Id_Tipo_Unidade_Transformador.KeyPress,
            Txt_Qt_Fases.KeyPress,
            Txt_Id_Un_Seccionador.KeyPress,
            Txt_Posicao.KeyPress,
            Txt_Id_Ponto_Notavel.KeyPress,
            Txt_T_Fixar.KeyPress,
            Txt_D_Fixar.KeyPress,
            Txt_T_Angulo.KeyPress,
            Txt_D_Angulo.KeyPress
        ' Every typed character goes through Integer_Only. The list also includes non-id boxes
        ' such as phase count and the fix and angle fields.
        Integer_Only(e.KeyChar)
    End Sub
    ''' <summary>
    ''' F3 in a sub-table id box acts like clicking that sub-table's search button.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles Txt_Id_Situacao_Un_Transformador.KeyDown,
            Txt_Id_Proprietario.KeyDown,
            Txt_Id_Subestacao.KeyDown,
            Txt_Id_Distribuidora.KeyDown,
            Txt_Id_Regiao.KeyDown,
            Txt_Id_Conjunto_Eletrico.KeyDown,
            Txt_Id_Alimentador.KeyDown,
            Txt_Id_Tipo_Unidade.KeyDown,
            Txt_Id_Tipo_Transformador.KeyDown,
            Txt_Id_Tipo_Posto_Transformacao.KeyDown,
            Txt_Id_Tipo_Configuracao_Circuito.KeyDown,
            Txt_Id_Tipo_Ligacao_Interna_Transformador.KeyDown,
            Txt_Id_Tipo_Fase_Conexao_Primaria.KeyDown,
            Txt_Id_Tipo_Fase_Conexao_Secundaria.KeyDown,
            Txt_Id_Tipo_Fase_Conexao_Terciaria.KeyDown,
            Txt_Id_Tipo_Potencia_Aparente.KeyDown,
            Txt_Id_Tipo_Corrente.KeyDown,
            Txt_Id_Tipo_Capacidade_Elo_Fusivel.KeyDown,
            Txt_Id_Interrupcao_Assimetrica.KeyDown,
            Txt_Id_Tipo_Unidade_Transformador.KeyDown,
            Txt_Id_Un_Seccionador.KeyDown,
            Txt_Id_Ponto_Notavel.KeyDown
        Dim btn_Localizar As Button = Nothing
        With sender
            If Not (.ReadOnly) Then

                If (e.KeyCode = Keys.F3) Then
                    ' Stops F3 from reaching the text box as a key press.
                    e.SuppressKeyPress = True
                    ' Swaps the id text-box prefix for the search-button prefix to find the paired
                    ' button, searching nested containers as well.
                    For Each cnt_control As Control In Me.Controls.Find(.Name.ToString.Replace(Falcon_Dic.Clas_Objetos.CO_TextBox_Id, Falcon_Dic.Clas_Objetos.CO_Button_Search), True)
                        Dim btn_Control As Button = cnt_control
                        If (TypeOf (btn_Control) Is Button) Then
                            btn_Localizar = btn_Control
                        End If
                    Next
                    ' CallByName finds the method by a name held in a constant at run time.
                    ' Renaming Btn_Localiza_Sub_Tabelas_Click or changing that constant breaks F3
                    ' with no compile error. The found button is passed as the sender the handler
                    ' reads its name from.
                    CallByName(Me, Falcon_Dic.Clas_Objetos.CO_Method_Button_Search_Sub_Tables, vbMethod, btn_Localizar, e)
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' F3 in the main id box opens the toolbar search for units instead of a sub-table search.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If Not CType(sender, TextBox).ReadOnly Then
            If (e.KeyCode = Keys.F3) Then
                e.SuppressKeyPress = True
                Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only the primary phase connection recomputes the phase count. Changes to the secondary or
    ''' tertiary phase do not call Self_Number_Phases.
    ''' </summary>
    Private Sub Txt_Id_Tipo_Fase_Conexao_Primaria_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Fase_Conexao_Primaria.TextChanged
        If (ibln_control_search) Then
            Self_Number_Phases()
        End If
    End Sub
    Private Sub Txt_Id_Tipo_Ligacao_Interna_Transformador_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Ligacao_Interna_Transformador.TextChanged
        If (ibln_control_search) Then
            With sender
                ' An id of 0 or a non-numeric id leaves the schema picture as it was instead of
                ' clearing it.
                If (CDbl(IIf(IsNumeric(.Text), .Text, 0)) > 0) Then
                    ' Loads the connection-scheme image for this internal connection type into
                    ' Pbx_Esquema. The box name identifies the table.
                    Get_PictureBox(CDbl(.Text), .Name, Me.Pbx_Esquema, Falcon_Dic.Clas_Objetos.CO_PictureBox_Image_Schema)
                End If
            End With
        End If
    End Sub
    ''' <summary>
    ''' The description is rebuilt from these type descriptions and the X1 to X3 fields, so a change
    ''' to any one of them refreshes it while lookups are enabled.
    ''' </summary>
    Private Sub Other_Fields_Description_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Ds_Tipo_Unidade_Transformador.TextChanged,
                                                                                                                      Txt_Ds_Tipo_Transformador.TextChanged,
                                                                                                                      Txt_Ds_Tipo_Posto_Transformacao.TextChanged,
                                                                                                                      Txt_Ds_Tipo_Potencia_Aparente.TextChanged,
                                                                                                                      Txt_X1.TextChanged,
                                                                                                                      Txt_X2.TextChanged,
                                                                                                                      Txt_X3.TextChanged
        If (ibln_control_search) Then
            Self_Description()
        End If

    End Sub
#End Region
#End Region


#End Region
End Class
