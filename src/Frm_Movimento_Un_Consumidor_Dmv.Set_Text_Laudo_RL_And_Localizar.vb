' Fills the form's description fields and composes a narrative report from ids typed into its text
' boxes, reading each value with single-field lookups through Mod_Hand and Mod_Query. Localizar
' resolves consumer unit, region, metering pattern, connection branch, owner and meter details,
' then loads the extra branch and meter data. Localizar_Os_Comercial loads service-order data,
' takes its date as the movement date, then locates the asset and the warehouse reports and
' validates inputs. The text boxes act as shared state: later lookups read ids that earlier steps
' wrote, so the order of calls matters.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sys
Imports Falcon_Rel.Rel_Book_Report

Partial Public Class Frm_Movimento_Un_Consumidor_Dmv
    Inherits System.Windows.Forms.Form

#Region "Set Text"

#Region "Set Text Parecer"

    ''' <summary>
    ''' Builds the connection-branch report text only when the movement type id is a positive
    ''' number; otherwise Txt_Parecer_Ramal_Ligacao keeps whatever it already held.
    ''' </summary>
    Private Sub Set_Text_Laudo_RL()

        ' Starts at 2, but the branch below always sets it again before the lookup that uses it.
        Dim ldbl_id As Double = 2
        Dim lstr_ds_criterion As String = String.Empty
        ' A non-numeric branch id is looked up as 0, and the lookup returns "1900-01-01" when no
        ' row matches, so the text would then show 01/01/1900.
        Dim Dt_Instalacao As DateTime = Mod_Hand.Get_Value_Field_Table("`dt_instalacao`", Clas_Objetos.CO_View_Ramal_Ligacao, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0)), "1900-01-01",
                                                                         Clas_Main.Integracao.BD_Falcon, False, False)

        ' IIf returns Object, so the comparison is late-bound; empty or non-numeric text counts as
        ' 0 and skips the whole composition.
        If (IIf(IsNumeric(Txt_Id_Tipo_Unc_Movimento.Text), Txt_Id_Tipo_Unc_Movimento.Text, 0) > 0) Then

            ''Atualização de consumo partindo de desativação
            If Chk_Desativa_Ramal_Ligacao.Checked Then
                ' Id 3 is used when the deactivation box is checked and 2 otherwise; the
                ' description of that row becomes the lowercased verb after "foi" in the sentence.
                ldbl_id = 3
            Else
                ldbl_id = 2
            End If

            ' Returns "" when no row matches, which leaves an empty gap between "foi" and "em" in
            ' the text.
            lstr_ds_criterion = Mod_Hand.Get_Value_Field_Table("descricao", Clas_Objetos.CO_Table_Tipo_Eq_Movimento, "`id` = " & ldbl_id, "",
                                            Clas_Main.Integracao.BD_Falcon, False, False)

            ' Dates are written as dd/MM/yyyy. The neutral clause is added only for a positive
            ' numeric neutral id: with "15" it adds " e o neutro 15 - <description>", and with
            ' empty text it adds nothing.
            Txt_Parecer_Ramal_Ligacao.Text = "O ramal de ligação com registro " & Mod_Head.Numeric_Only(Txt_Id_Ramal_Ligacao.Text) & " / " & Txt_Sg_Ramal_Ligacao.Text.Trim() & " - " &
                                  Txt_Ds_Ramal_Ligacao.Text.Trim() & ", sendo a última movimentação de instalação em " & Format(Dt_Instalacao, "dd/MM/yyyy") & " no perímetro " &
                                  Txt_Ds_Regiao.Text.ToLower() & ", vinculado ao código do almoxarifado da fase " & Txt_Id_Material_Almox_Fase.Text & " - " & Txt_Ds_Material_Almox_Fase.Text.Trim() &
                                  IIf(IIf(IsNumeric(Txt_Id_Material_Almox_Neutro.Text), Txt_Id_Material_Almox_Neutro.Text, 0) > 0, " e o neutro " & Txt_Id_Material_Almox_Neutro.Text & " - " &
                                  Txt_Ds_Material_Almox_Neutro.Text, "") & ", foi " & lstr_ds_criterion.ToLower() & " em " & Format(Dtp_Dt_Movimento.Value, "dd/MM/yyyy") &
                                  " pelo motivo ( " & Txt_Ds_Tipo_Unc_Movimento.Text.ToLower() & " ). " & "Realizado pela ordem de serviço de número " & Txt_Sequencia_Os.Text &
                                  ", com protocolo ( " & Txt_Id_Os_Comercial.Text & " - " & Txt_Id_Sub_Os_Comercial.Text & "), serviço solicitado " &
                                  Txt_Class_Comercial.Text & ". " & "Registrado no patrimônio de referênccia (" & Txt_Ds_Pat.Text & ") com tipo ( " & Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text &
                                  " ) na ordem " & Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text & " e sub-ordem " & Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text & "."

        End If

    End Sub

#End Region
#End Region

#Region "Custom Functions"

    ''' <summary>
    ''' Localizar
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Localizar()

        ' Every lookup in this method turns a non-numeric id into 0 with CDbl and gets "" back
        ' when no row matches, so unknown ids blank the fields instead of raising errors.
        Txt_Ds_Un_Consumidor.Text = Mod_Hand.Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Un_Consumidor, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Un_Consumidor.Text), Txt_Id_Un_Consumidor.Text, 0)), "",
                                                                    Clas_Main.Integracao.BD_Falcon, False, False)

        '''Linha Seleção
        Txt_Id_Regiao.Text = Mod_Hand.Get_Value_Field_Table("`id_regiao`", Clas_Objetos.CO_View_Un_Consumidor, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Un_Consumidor.Text), Txt_Id_Un_Consumidor.Text, 0)), "",
                                                             Clas_Main.Integracao.BD_Falcon, False, False)

        Txt_Sg_Regiao.Text = Mod_Hand.Get_Value_Field_Table("`sg_regiao`", Clas_Objetos.CO_View_Un_Consumidor, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Un_Consumidor.Text), Txt_Id_Un_Consumidor.Text, 0)), "",
                                                             Clas_Main.Integracao.BD_Falcon, False, False)

        Txt_Ds_Regiao.Text = Mod_Hand.Get_Value_Field_Table("`ds_regiao`", Clas_Objetos.CO_View_Un_Consumidor, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Un_Consumidor.Text), Txt_Id_Un_Consumidor.Text, 0)), "",
                                                             Clas_Main.Integracao.BD_Falcon, False, False)

        ' Fills the metering-pattern id that the next two lookups read, so it must stay before
        ' them.
        Txt_Id_Tipo_Padrao_Medicao.Text = Mod_Hand.Get_Value_Field_Table("`id_tipo_padrao_medicao`", Clas_Objetos.CO_View_Un_Consumidor, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Un_Consumidor.Text), Txt_Id_Un_Consumidor.Text, 0)), "",
                                                                          Clas_Main.Integracao.BD_Falcon, False, False)

        Txt_Sg_Tipo_Padrao_Medicao.Text = Mod_Hand.Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Tipo_Padrao_Medicao, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Tipo_Padrao_Medicao.Text), Txt_Id_Tipo_Padrao_Medicao.Text, 0)), "",
                                                                          Clas_Main.Integracao.BD_Falcon, False, False)

        Txt_Ds_Tipo_Padrao_Medicao.Text = Mod_Hand.Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Tipo_Padrao_Medicao, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Tipo_Padrao_Medicao.Text), Txt_Id_Tipo_Padrao_Medicao.Text, 0)), "",
                                                                          Clas_Main.Integracao.BD_Falcon, False, False)

        ' The branch, owner and meter lookups below read tables rather than the consumer-unit
        ' view, and each is keyed only by its own id text box.
        Txt_Sg_Ramal_Ligacao.Text = Mod_Hand.Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Ramal_Ligacao, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0)), "",
                                                                     Clas_Main.Integracao.BD_Falcon, False, False)

        Txt_Ds_Ramal_Ligacao.Text = Mod_Hand.Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Ramal_Ligacao, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0)), "",
                                                                     Clas_Main.Integracao.BD_Falcon, False, False)

        Txt_Id_Proprietario.Text = Mod_Hand.Get_Value_Field_Table("`id_proprietario`", Clas_Objetos.CO_Table_Ramal_Ligacao, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0)), "",
                                                                     Clas_Main.Integracao.BD_Falcon, False, False)

        Txt_Sg_Proprietario.Text = Mod_Hand.Get_Value_Field_Table("`sg_proprietario`", Clas_Objetos.CO_Table_Ramal_Ligacao, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0)), "",
                                                                            Clas_Main.Integracao.BD_Falcon, False, False)

        Txt_Ds_Proprietario.Text = Mod_Hand.Get_Value_Field_Table("`ds_proprietario`", Clas_Objetos.CO_Table_Ramal_Ligacao, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0)), "",
                                                                            Clas_Main.Integracao.BD_Falcon, False, False)

        Txt_Sg_Eq_Medidor.Text = Mod_Hand.Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Eq_Medidor, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0)), "",
                                                                 Clas_Main.Integracao.BD_Falcon, False, False)

        Txt_Ds_Eq_Medidor.Text = Mod_Hand.Get_Value_Field_Table("`descricao`", Clas_Objetos.CO_Table_Eq_Medidor, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0)), "",
                                                                 Clas_Main.Integracao.BD_Falcon, False, False)

        ' Runs after the id text boxes are filled, and each call does something only when its id
        ' is positive.
        Localizar_Dados_Ramal_Ligacao()
        Localizar_Dados_Eq_Mediddor()

    End Sub

    ''' <summary>
    ''' Localizar Sub Tabelas de acordo com a tabela base
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, Table_Name As String)

        ' Tables other than the asset table go through the generic sub-table search, with field
        ' bindings taken from the form's controls for the table name with backticks removed; the
        ' asset table is handled by Localizar_Patrimonio instead.
        If Not Table_Name = Clas_Objetos.CO_Table_Pat Then
            Call Mod_Query.Search_Sub_Table_Default(Id, Table_Name, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""),
                                                         True, "", True, True, False, False, ""), "", Clas_Objetos.CO_Navigate_Broad, "", "", Nothing)
        End If

        If Table_Name = Clas_Objetos.CO_Table_Pat Then Call Localizar_Patrimonio()

        ' Refreshes the report text in both cases, after the sub-table or asset fields have been
        ' loaded.
        Call Set_Text_Laudo()

    End Sub

    Private Sub Localizar_Os_Comercial(ByVal Sequencia_Os As Long, ByVal Protocolo As Double, ByVal Sub_Protocolo As Long)


        ' The form flag is cleared while Set_Dmv_Os_Comercial fills the form and set to True again
        ' right after the call.
        ibln_control_search = False

        Dim Dta_Solicitacao As Date = Mod_Query.Set_Dmv_Os_Comercial(Me, Sequencia_Os, Protocolo, Sub_Protocolo)

        ibln_control_search = True

        ' Localizar_Patrimonio reads this date right away, so it has to be set before that call.
        Dtp_Dt_Movimento.Value = Dta_Solicitacao

        Localizar_Patrimonio()

        ' An empty Tipo makes the method load both the RL and the EQ report.
        Localizar_Laudo_Almoxarifado(False, "")

        ''Validação de insumos
        If IIf(IsNumeric(Txt_Id_Laudo_Almox_RL.Text), Txt_Id_Laudo_Almox_RL.Text, 0) > 0 OrElse
            IIf(IsNumeric(Txt_Id_Laudo_Almox_EQ.Text), Txt_Id_Laudo_Almox_EQ.Text, 0) > 0 Then

            ' Validation runs only when at least one of the two report ids is positive after
            ' loading.
            Call Valida_Informacao()

        End If

    End Sub

    Private Sub Localizar_Patrimonio()

        Dim Dta_Ref_Movimento As Date

        ' The asset lookup and both detail calls below use the movement date as their reference.
        Dta_Ref_Movimento = Dtp_Dt_Movimento.Value

        ' A non-numeric asset id is passed as 0.
        Call Mod_Query.Set_Pat_Id(Me, Dta_Ref_Movimento,
                                 True,
                                     IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0), 0)


        ''Cáculo Velho
        If IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0) > 0 AndAlso IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0) > 0 Then
            ' Both detail calls need a positive asset id and a positive region id. They differ
            ' only in the code argument, "ODI" here and "ODD" below.
            Call Mod_Query.Set_Pat_Det_Movement(Me, Txt_Id_Pat.Text, Txt_Id_Regiao.Text, Dtp_Dt_Movimento.Value, "ODI", "Old")
        End If

        If IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0) > 0 AndAlso IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0) > 0 Then
            Call Mod_Query.Set_Pat_Det_Movement(Me, Txt_Id_Pat.Text, Txt_Id_Regiao.Text, Dtp_Dt_Movimento.Value, "ODD", "Old")
        End If

    End Sub

    ''' <summary>
    ''' An empty or blank Tipo processes both reports, and "RL" or "EQ" processes only that one; any
    ''' other value does nothing.
    ''' </summary>
    Private Sub Localizar_Laudo_Almoxarifado(Optional Outro_Laudo As Boolean = False, Optional Tipo As String = "")

        ''RL
        If Tipo.Trim().Length = 0 Or Tipo = "RL" Then

            ' Non-numeric report id or order sequence is passed as 0; the id text box is checked
            ' again after this call before the grid is loaded.
            Mod_Query.Set_Dmv_Laudo_Almoxarifado(Me, IIf(IsNumeric(Txt_Id_Laudo_Almox_RL.Text), Txt_Id_Laudo_Almox_RL.Text, 0), IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0), Outro_Laudo, "RL", "")

            If IIf(IsNumeric(Txt_Id_Laudo_Almox_RL.Text), Txt_Id_Laudo_Almox_RL.Text, 0) > 0 Then

                ' The detail grid loads from the BD_Almox connection, not BD_Falcon, filtered by
                ' the criterion built from the report id.
                Mod_DataGrid.Load_Sub_Tables_DataGridView(Clas_Objetos.CO_Table_Report_Details_Warehouse, New System.Windows.Forms.DataGridView() {Dwg_Laudo_Det_Almox_RL},
                                                          Get_Criterion_Report_Details_Warehouse(Txt_Id_Laudo_Almox_RL.Text),
                                                          "", False, Nothing, Clas_Main.Integracao.BD_Almox, False, -1, False)

            End If

        End If


        ''EQ
        If Tipo.Trim().Length = 0 Or Tipo = "EQ" Then

            ' Same steps as the RL block, using the EQ id, the EQ grid and the "EQ" type.
            Mod_Query.Set_Dmv_Laudo_Almoxarifado(Me, IIf(IsNumeric(Txt_Id_Laudo_Almox_EQ.Text), Txt_Id_Laudo_Almox_EQ.Text, 0), IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0), Outro_Laudo, "EQ", "")

            If IIf(IsNumeric(Txt_Id_Laudo_Almox_EQ.Text), Txt_Id_Laudo_Almox_EQ.Text, 0) > 0 Then

                Mod_DataGrid.Load_Sub_Tables_DataGridView(Clas_Objetos.CO_Table_Report_Details_Warehouse, New System.Windows.Forms.DataGridView() {Dwg_Laudo_Det_Almox_EQ},
                                                          Get_Criterion_Report_Details_Warehouse(Txt_Id_Laudo_Almox_EQ.Text),
                                                          "", False, Nothing, Clas_Main.Integracao.BD_Almox, False, -1, False)

            End If

        End If

    End Sub

    Private Sub Localizar_Dados_Ramal_Ligacao()

        ' Loads the extra branch data only for a positive numeric branch id; empty or 0 does
        ' nothing.
        If IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0) > 0 Then
            Call Mod_Query.Set_Dmv_Call_Extension(Me, Txt_Id_Ramal_Ligacao.Text, "", "")
        End If

    End Sub

    Private Sub Localizar_Dados_Eq_Mediddor()

        ' Loads the extra meter data only for a positive numeric meter id; empty or 0 does
        ' nothing.
        If IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0) > 0 Then
            Call Mod_Query.Set_Dmv_Eq_Meterage(Me, Txt_Id_Eq_Medidor.Text, "")
        End If

    End Sub
#End Region

End Class
