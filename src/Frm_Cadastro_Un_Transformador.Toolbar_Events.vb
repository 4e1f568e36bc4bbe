' Handles the toolbar of the transformer unit form: saving, deleting, searching and navigating
' records, printing, refreshing, marking a default, opening related lists and loading a monthly
' consumption grid. Saving runs a chain of business-rule checks before Save, then reacts to its
' return code, and when the form's owner is Frm_Cadastro_Eq_Transformador it copies the saved
' unit's fields back into that owner and closes. Navigation, refresh and search all go through
' Localizar or the shared search routine with the current Txt_Id value. The load button builds a
' grouped SQL query over consumer units and fills Dwg_Carregamento one row per month.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sys.Clas_Consulta
Imports Falcon_Sys.Clas_Geral

Partial Public Class Frm_Cadastro_Un_Transformador
    Inherits System.Windows.Forms.Form

#Region "Manager"


    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        ' A blank or non-numeric Txt_Id yields 0, and that 0 is the id handed to Save.
        Dim lint_return_registry As Integer = -1, ldbl_id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        ' The checks run in a fixed order, and only the first failing one shows its message; any
        ' failure exits before Save, so nothing is written.
        If Not IsValid_Region_Notable_Point(Txt_Id_Regiao, Txt_Id_Ponto_Notavel) Then
            MessageBox.Show(Message_Region_Notable_Point, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf Not IsValid_Feeder_Substation(Txt_Id_Alimentador, Txt_Id_Subestacao) Then
            MessageBox.Show(Message_Feeder_Substation, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf Not IsValid_Type_Connection_Phase_Primary_Line_Primary(Txt_Sg_Tipo_Fase_Conexao_Primaria, Txt_Id_Ponto_Notavel) Then
            MessageBox.Show(Message_Type_Connection_Phase_Primary_Line_Primary, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf Not IsValid_Connection_X_Phase_Connection((Txt_X1.Text & Txt_X2.Text & Txt_X3.Text), Txt_Sg_Tipo_Fase_Conexao_Primaria.Text) Then
            MessageBox.Show(Message_Phase_X_Phase_Connection, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf Not IsValid_Rule_Phase_Primary_Type_Transformer(IIf(IsNumeric(Txt_Id_Tipo_Transformador.Text), Txt_Id_Tipo_Transformador.Text, 0), IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Primaria.Text), Txt_Id_Tipo_Fase_Conexao_Primaria.Text, 0)) Then
            MessageBox.Show(Message_Rule_Phase_Primary_Type_Transformer, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf Not IsValid_Rule_Phase_Secondary_Type_Transformer(IIf(IsNumeric(Txt_Id_Tipo_Transformador.Text), Txt_Id_Tipo_Transformador.Text, 0), IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Primaria.Text), Txt_Id_Tipo_Fase_Conexao_Primaria.Text, 0), IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Secundaria.Text), Txt_Id_Tipo_Fase_Conexao_Secundaria.Text, 0)) Then
            MessageBox.Show(Message_Rule_Phase_Secondary_Type_Transformer, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf (IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Secundaria.Text), Txt_Id_Tipo_Fase_Conexao_Secundaria.Text, 0) > 0 AndAlso IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Terciaria.Text), Txt_Id_Tipo_Fase_Conexao_Terciaria.Text, 0) > 0 AndAlso Not IsValid_Rule_Phase_Tertiary_Type_Transformer(IIf(IsNumeric(Txt_Id_Tipo_Transformador.Text), Txt_Id_Tipo_Transformador.Text, 0), IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Primaria.Text), Txt_Id_Tipo_Fase_Conexao_Primaria.Text, 0), IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Secundaria.Text), Txt_Id_Tipo_Fase_Conexao_Secundaria.Text, 0), IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao_Terciaria.Text), Txt_Id_Tipo_Fase_Conexao_Terciaria.Text, 0))) Then
            MessageBox.Show(Message_Rule_Phase_Tertiary_Type_Transformer, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Only non-negative ids reach Save. A negative id skips saving but still falls through to
        ' the owner-close check below.
        If ldbl_id = 0 Or ldbl_id > 0 Then
            lint_return_registry = Save(Me, istr_table_name, ldbl_id)

            ' A return of 1 takes the success path and 2 takes the deactivated-record path. Any
            ' other value does nothing here.
            If lint_return_registry = 1 Then
                Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)

                ' The owner's fields are addressed by name strings, so each name must match a
                ' control on that owner form.
                If Not Owner Is Nothing Then
                    If Owner.Name = GetType(Frm_Cadastro_Eq_Transformador).Name Then
                        Set_Value_Field_Id(Owner, "Txt_Id_Un_Transformador", IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
                        Set_Value_Field_Value_String(Owner, "Txt_In_Un_Transformador", Txt_Instalacao.Text)
                        Set_Value_Field_Value_String(Owner, "Txt_Ds_Un_Transformador", Txt_Descricao.Text)
                        Set_Value_Field_Id(Owner, "Txt_Id_Regiao", IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0))
                        Set_Value_Field_Value_String(Owner, "Txt_Sg_Regiao", Txt_Sg_Regiao.Text)
                        Set_Value_Field_Value_String(Owner, "Txt_Ds_Regiao", Txt_Ds_Regiao.Text)
                        Set_Value_Field_Id(Owner, "Txt_Id_Distribuidora", IIf(IsNumeric(Txt_Id_Distribuidora.Text), Txt_Id_Distribuidora.Text, 0))
                        Set_Value_Field_Value_String(Owner, "Txt_Sg_Distribuidora", Txt_Sg_Distribuidora.Text)
                        Set_Value_Field_Value_String(Owner, "Txt_Ds_Distribuidora", Txt_Ds_Distribuidora.Text)
                        Set_Value_Field_Id(Owner, "Txt_Id_Conjunto_Eletrico", IIf(IsNumeric(Txt_Id_Conjunto_Eletrico.Text), Txt_Id_Conjunto_Eletrico.Text, 0))
                        Set_Value_Field_Value_String(Owner, "Txt_Sg_Conjunto_Eletrico", Txt_Sg_Conjunto_Eletrico.Text)
                        Set_Value_Field_Value_String(Owner, "Txt_Ds_Conjunto_Eletrico", Txt_Ds_Conjunto_Eletrico.Text)
                        Set_Value_Field_Id(Owner, "Txt_Id_Subestacao", IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0))
                        Set_Value_Field_Value_String(Owner, "Txt_Sg_Subestacao", Txt_Sg_Subestacao.Text)
                        Set_Value_Field_Value_String(Owner, "Txt_Ds_Subestacao", Txt_Ds_Subestacao.Text)
                        Set_Value_Field_Id(Owner, "Txt_Id_Alimentador", IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0))
                        Set_Value_Field_Value_String(Owner, "Txt_Sg_Alimentador", Txt_Sg_Alimentador.Text)
                        Set_Value_Field_Value_String(Owner, "Txt_Ds_Alimentador", Txt_Ds_Alimentador.Text)
                    End If
                End If

                ' Clears the new-record flag and locks the installation date picker once the
                ' record has been saved.
                ibln_ctrl_new = False

                Dtp_Dt_Instalacao.Enabled = False
            ElseIf lint_return_registry = 2 Then
                ' Asks whether to reactivate the deactivated record, defaulting to No (Button2),
                ' so only an explicit Yes calls Save_Reactivate.
                If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    If Save_Reactivate({istr_table_name}, ldbl_id) Then
                        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
                    End If
                End If
            End If
        Else

        End If

        ' Runs after every outcome that passed validation, including a failed or declined save, so
        ' an owner of type Frm_Cadastro_Eq_Transformador always gets this form closed by the
        ' Fechar button.
        If Not Owner Is Nothing Then
            If Owner.Name = GetType(Frm_Cadastro_Eq_Transformador).Name Then
                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude reports success.
        If Exclude(Me, istr_table_name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves five buttons. It tells them apart by searching the lower-cased control
    ''' name for each constant in turn, so the first constant found wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click,
      Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
      Tsp_Barra_Opcoes_Tsb_Anterior.Click,
      Tsp_Barra_Opcoes_Tsb_Proximo.Click,
      Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        ' sender is late-bound here, so this relies on the clicked item having a Name member.
        Dim lstr_name As String = sender.Name.ToString.ToLower

        If lstr_name.Contains(CO_Btn_Manager_Search) Then
            Call Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_table_name, istr_criterion_owner)
        ElseIf lstr_name.Contains(CO_Btn_Manager_Next) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf lstr_name.Contains(CO_Btn_Manager_Previous) Then
            ' Unlike Next, Previous falls back to 1 instead of 0 when Txt_Id is not numeric.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf lstr_name.Contains(CO_Btn_Manager_First) Then
            ' First and Last ignore the current id and pass 0.
            Localizar(0, CO_Navigate_First)
        ElseIf lstr_name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If

        lstr_name = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Call Falcon_Rel.mod_Impressao.Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_table_name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Atualizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Atualizar.Click
        ' Refresh needs a positive id; otherwise it shows an information message instead of
        ' calling Localizar.
        If IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0) > 0 Then
            Localizar(Txt_Id.Text, CO_Navigate_Broad)
        Else
            MessageBox.Show("Você precisa ter uma unidade transformadora informada!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' The nested If keeps the numeric comparison from running on non-numeric text, because
        ' VB's And would evaluate both sides.
        If IsNumeric(Txt_Id.Text) Then
            If Txt_Id.Text > 0 Then
                Set_Default_Registry(istr_table_name, Txt_Id.Text)
            End If
        End If

    End Sub

    ''' <summary>
    ''' One handler opens the related list for any of five buttons. The clicked sender is passed on
    ''' to Call_Form_List with a Call_Forms object describing this unit and the form's project
    ''' parameters.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Eq_Transformador.Click,
      Tsp_Barra_Opcoes_Tsb_Un_Consumidor.Click,
      Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao.Click,
      Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.Click,
      Tsp_Barra_Opcoes_Tsb_Eq_Seccionador.Click

        Dim lstr_call_form As New Falcon_Dic.Clas_Forms.Call_Forms

        ' Disabling the clicked button, with DoEvents to repaint, blocks repeat clicks until
        ' Call_Form_List returns.
        sender.Enabled = False
        Application.DoEvents()

        ' Id and Id_Un_Transformador both receive the current unit id, or 0 when it is blank.
        lstr_call_form.Id = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        lstr_call_form.Id_Un_Transformador = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        lstr_call_form.In_Un_Transformador = Txt_Instalacao.Text
        lstr_call_form.Ds_Un_Transformador = Txt_Descricao.Text

        lstr_call_form.Id_Project = icls_Parameters_Forms.Id_Project
        ' Nothing values in the project parameters become empty strings, so Call_Forms never
        ' receives Nothing for these text fields.
        lstr_call_form.Sg_Project = IIf(Not IsNothing(icls_Parameters_Forms.Sg_Project), icls_Parameters_Forms.Sg_Project, "")
        lstr_call_form.Ds_Project = IIf(Not IsNothing(icls_Parameters_Forms.Ds_Project), icls_Parameters_Forms.Ds_Project, "")

        lstr_call_form.Rule_Mov = CO_Rule_Mov_Eq_Install
        lstr_call_form.Id_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Id_Tipo_Prj_Movto_Item
        lstr_call_form.Sg_Tipo_Prj_Movto_Item = IIf(Not IsNothing(icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item), icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item, "")
        lstr_call_form.Ds_Tipo_Prj_Movto_Item = IIf(Not IsNothing(icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item), icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item, "")

        lstr_call_form.Id_Ordem = 0
        lstr_call_form.Id_Pat = icls_Parameters_Forms.Id_Pat
        lstr_call_form.Ds_Pat = IIf(Not IsNothing(icls_Parameters_Forms.Ds_Pat), icls_Parameters_Forms.Ds_Pat, "")
        ' Missing Pat start and finish dates are replaced by the fixed fallback "01/01/1900".
        lstr_call_form.Dt_Pat_Start = IIf(Not IsNothing(icls_Parameters_Forms.Dt_Pat_Start), icls_Parameters_Forms.Dt_Pat_Start, "01/01/1900")
        lstr_call_form.Dt_Pat_Finish = IIf(Not IsNothing(icls_Parameters_Forms.Dt_Pat_Finish), icls_Parameters_Forms.Dt_Pat_Finish, "01/01/1900")

        Call Call_Form_List(Me, sender, lstr_call_form)

        sender.Enabled = True
        Application.DoEvents()
    End Sub

    Private Sub Tsp_Un_Consumidor_Tsb_Carrega_Click(sender As Object, e As EventArgs) Handles Tsp_Un_Consumidor_Tsb_Carrega.Click

        ' Holds one month's figures while the recordset is read, before each month is passed to
        ' Add_Dwg_Carregamento.
        Dim lint_mes As Integer = 0
        Dim ldbl_qtde As Double = 0, ldbl_kwh As Double = 0, ldbl_kwh_rcb As Double = 0, ldbl_inj As Double = 0
        Dim lstr_sql As String = String.Empty
        Dim lrst_resultado As New ADODB.Recordset

        Try

            ' Runs on every click, before the id check, so the grid is reset even when no unit is
            ' selected.
            Call Initialize_DataGrid_Sem_Dados()

            If IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0) > 0 Then

                Dwg_Carregamento.Rows.Clear()

                ' After Clear the grid can still report a row, in which case RowCount is set to 1.
                If Dwg_Carregamento.Rows.Count > 0 Then
                    Dwg_Carregamento.RowCount = 1
                End If

                ' Groups rows by month between the two pickers formatted as yyyyMM integers.
                ' kwh_total doubles the surplus over injection: with kwh 100 and inj 30 it gives
                ' 100 + (100 - 30) = 170; with kwh 20 and inj 30, or inj 0, it stays equal to kwh.
                lstr_sql = "SELECT `ano_mes_referencia`, count(DISTINCT `id`) `qtde`, SUM(`kwh_total`) `kwh`, SUM(IF(`inj_total` > 0, IF(`kwh_total` >= `inj_total`, `kwh_total`+ (`kwh_total` - `inj_total`), `kwh_total`), `kwh_total`)) `kwh_total`, SUM(`inj_total`) `inj_total` FROM `un_consumidor_dft` WHERE `id_un_transformador` = " & CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) & " AND `ano_mes_referencia` BETWEEN " & Format(Dtp_Carregamento_Ini.Value, "yyyyMM") & " AND " & Format(Dtp_Carregamento_Fim.Value, "yyyyMM") & " GROUP BY `ano_mes_referencia` ORDER BY `ano_mes_referencia` ASC"

                If Query_Consult(lstr_sql, lrst_resultado) Then

                    With lrst_resultado

                        ' Rows are read only when Query_Consult succeeds and the recordset is
                        ' open; Close is called only in that open state.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then

                            If .RecordCount > 0 Then

                                Do While Not .EOF

                                    lint_mes = IIf(IsDBNull(.Fields("ano_mes_referencia").Value), 0, .Fields("ano_mes_referencia").Value)

                                    ' CInt rounds each aggregate to a whole number. A sum outside
                                    ' Integer range throws and is reported by the Catch below.
                                    ldbl_qtde = CInt(IIf(IsDBNull(.Fields("qtde").Value), 0, .Fields("qtde").Value))
                                    ldbl_kwh = CInt(IIf(IsDBNull(.Fields("kwh").Value), 0, .Fields("kwh").Value))
                                    ldbl_kwh_rcb = CInt(IIf(IsDBNull(.Fields("kwh_total").Value), 0, .Fields("kwh_total").Value))
                                    ldbl_inj = CInt(IIf(IsDBNull(.Fields("inj_total").Value), 0, .Fields("inj_total").Value))

                                    ' The quantity is read first but is passed as the last
                                    ' argument, after kwh, received kWh and injection.
                                    Call Add_Dwg_Carregamento(lint_mes, ldbl_kwh, ldbl_kwh_rcb, ldbl_inj, ldbl_qtde)

                                    .MoveNext()
                                Loop

                            End If

                            .Close()

                        End If

                    End With

                End If

            Else

                MessageBox.Show("Você precisa selecionar uma instalação!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

        Catch ex As Exception
            ' Any failure, including query or conversion errors, is shown as a message box, and
            ' the grid keeps whatever rows were already added.
            MessageBox.Show(ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on every exit path, releasing the recordset reference whether or not it was
            ' opened.
            lrst_resultado = Nothing
        End Try

    End Sub

#End Region

End Class
