' Screen-side logic for moving notable points: it builds the report text, checks required fields
' and movement dates, and looks up related records. The looked-up records are the point being
' removed ("Old"), the point being installed ("New"), the reference patrimony with its region
' details, the commercial service order, and the warehouse report and requisition.
' Localizar_Sub_Tabelas is the public entry point for search results; it routes each result to the
' matching search routine through the shared field istr_aux_search. Most searches end in
' Search_Patrimony_Region, so the patrimony detail for both regions is refreshed after any key
' change.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Dic.Clas_Main
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Business_Rules
Imports ADODB

Partial Public Class Frm_Movimento_Ponto_Notavel_Dmv
    Inherits System.Windows.Forms.Form

    ' *********************************************************************************
    '   Descrição: campos de entrada.
    ' *********************************************************************************

    Private Sub Set_Text_Laudo()

        ' Movement type id used to look up the verb of the report; it is 3 when the point is being
        ' deactivated and 2 otherwise.
        Dim cld_type_action As Double = 2
        Dim cstr_movimento As String = String.Empty

        ' Installation date of the old point, read from the view by its id. A non-numeric id is
        ' sent as 0, and 1900-01-01 is given as the default argument.
        Dim cldt_install As Date = Get_Value_Field_Table("`dt_instalacao`",
                                                         CO_View_Ponto_Notavel,
                                                         "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_Old.Text), Txt_Id_Ponto_Notavel_Old.Text, 0)),
                                                         "1900-01-01",
                                                         Integracao.BD_Falcon,
                                                         False,
                                                         False)

        If Chk_Desativa.Checked Then
            cld_type_action = 3
        Else
            cld_type_action = 2
        End If

        ' Description of the movement type row whose id is 2 or 3. It is lowercased below and
        ' becomes the verb of the report sentence.
        cstr_movimento = Get_Value_Field_Table("descricao",
                                               CO_Table_Tipo_Eq_Movimento,
                                               "`id` = " & cld_type_action,
                                               "",
                                               Integracao.BD_Falcon,
                                               False,
                                               False)

        ' Assembles the whole report paragraph from the old point, region, warehouse material,
        ' removal date, movement type and cause, service order, protocol and patrimony fields.
        ' Empty text boxes just leave gaps in the sentence.
        Txt_Parecer.Text = "O ponto notável com registro " & Numeric_Only(Txt_Id_Ponto_Notavel_Old.Text) & " ( " & Txt_Sg_Ponto_Notavel_Old.Text.Trim & " - " & Txt_Ds_Ponto_Notavel_Old.Text.Trim & " )," &
                           " sendo a última movimentação de instalação em " & Format(cldt_install, "dd/MM/yyyy") & " no perímetro " & Txt_Ds_Regiao_Old.Text.ToLower &
                           ", vinculado ao código do almoxarifado " & Txt_Id_Material_Almox_Old.Text & " ( " & Txt_Ds_Material_Almox_Old.Text.Trim & " ), foi " & cstr_movimento.ToLower &
                           " em " & Format(Dtp_Dt_Retirada.Value, "dd/MM/yyyy") & " pelo motivo ( " & Txt_Ds_Tipo_Pnt_Movimento.Text.ToLower & " - " & Txt_Ds_Tipo_Pnt_Causas.Text &
                           " ). Realizado pela ordem de serviço de número " & Txt_Sequencia_Os.Text & ", com protocolo ( " & Txt_Id_Os_Comercial.Text & " - " & Txt_Id_Sub_Os_Comercial.Text & "), serviço solicitado " & Txt_Class_Comercial.Text &
                           ". Registrado no patrimônio de referênccia (" & Txt_Ds_Pat.Text & ") com tipo ( " & Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text & " ) na ordem " & Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text & " e sub-ordem " & Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text & "."

    End Sub

    ''' <summary>
    ''' Returns an empty string when all three ids are set; otherwise it returns the message for the
    ''' first missing one, in the order movement type, classification, cause. For example, movement
    ''' 5 with a blank classification gives the classification message, and the cause is not
    ''' checked.
    ''' </summary>
    Private Function Valid_Fields_Required_DataGridView() As String

        Valid_Fields_Required_DataGridView = String.Empty

        ' Non-numeric text is treated as 0, so letters in the box count as missing.
        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0)) = 0 Then
            Valid_Fields_Required_DataGridView = "Para adicionar o ponto notável, se faz necessário antes informar o tipo do movimento"
        ElseIf CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Mov_Clas.Text), Txt_Id_Tipo_Pnt_Mov_Clas.Text, 0)) = 0 Then
            Valid_Fields_Required_DataGridView = "Para adicionar o ponto notável, se faz necessário antes informar o tipo da classificação"
        ElseIf CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Causas.Text), Txt_Id_Tipo_Pnt_Causas.Text, 0)) = 0 Then
            Valid_Fields_Required_DataGridView = "Para adicionar o ponto notável, se faz necessário antes informar a causa"
        End If

    End Function

    ''' <summary>
    ''' Checks every point row in both grids against the patrimony period in Txt_Dt_Inicio and
    ''' Txt_Dt_Termino. It returns False as soon as one row fails. Both boxes must hold text CDate
    ''' can parse, or the conversion throws.
    ''' </summary>
    Private Function Valid_Patrimony() As Boolean

        Dim cldt_local_moviment As Date = Nothing

        Valid_Patrimony = True

        '  validando a data do ponto notável em relação ao período do patrimônio
        With Dwg_Ponto_Notavel_Instalar

            ' Rows are examined only when the grid has more than one row.
            If .Rows.Count > 1 Then

                For Each rowData As DataGridViewRow In .Rows

                    With rowData

                        ' Rows without a positive id_ponto_notavel are skipped and do not affect
                        ' the result.
                        If CDbl(IIf(IsNumeric(.Cells("id_ponto_notavel").Value), .Cells("id_ponto_notavel").Value, 0)) > 0 Then

                            ' A movement date that is not a date is replaced by 01/01/1900 before
                            ' the period check.
                            cldt_local_moviment = CDate(IIf(IsDate(.Cells("dt_movimento").Value), .Cells("dt_movimento").Value, "01/01/1900"))

                            Valid_Patrimony = IsValid_Dmv_Period_Date_Patrimony(cldt_local_moviment, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text))

                            If Not Valid_Patrimony Then Exit For

                        End If

                    End With

                Next

            End If

        End With

        '  validando a data do ponto notável em relação ao período do patrimônio
        If Valid_Patrimony Then

            ' The removal grid is checked only if every row of the installation grid passed.
            With Dwg_Ponto_Notavel_Retirar

                If .Rows.Count > 1 Then

                    For Each rowData As DataGridViewRow In .Rows

                        With rowData

                            If CDbl(IIf(IsNumeric(.Cells("id_ponto_notavel").Value), .Cells("id_ponto_notavel").Value, 0)) > 0 Then

                                cldt_local_moviment = CDate(IIf(IsDate(.Cells("dt_movimento").Value), .Cells("dt_movimento").Value, "01/01/1900"))

                                Valid_Patrimony = IsValid_Dmv_Period_Date_Patrimony(cldt_local_moviment, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text))

                                If Not Valid_Patrimony Then Exit For

                            End If

                        End With

                    Next

                End If

            End With

        End If

    End Function

    ''' <summary>
    ''' Loads the point to be removed. An id of 0 or less does nothing. A point that fails the
    ''' installed-situation criterion shows the rule message and stops before the region search, so
    ''' the patrimony detail is left as it was.
    ''' </summary>
    Private Sub Search_Notable_Point_Old(ByVal Id As Double)

        Dim cstr_mensagem As String = String.Empty

        '  tentando localizar o ponto com a chave
        If Id > 0 Then

            '  atualizando o campo chave
            If Numeric_Only(Txt_Id_Ponto_Notavel_Old.Text) = 0 OrElse Txt_Id_Ponto_Notavel_Old.Text <> Id Then
                ' The key box is rewritten only when it is empty or differs from Id, which avoids
                ' retriggering text changes with the same value.
                Txt_Id_Ponto_Notavel_Old.Text = Id
            End If

            '  tentando localizar o ponto com a chave
            If Not Set_Dmv_Notable_Point(Me, CDbl(Id), "Old", Get_Criterion_Plot_Notable_Point_Situation_Installed) Then

                ' The rule text is appended to the message only when it is non-blank after
                ' trimming.
                cstr_mensagem = get_Message_Rule_Notable_Point_Situation(Id_Notable_Point_Situation_Installed)

                MessageBox.Show("O ponto notável não existe ou não atende as regras!" & vbCrLf &
                                IIf(cstr_mensagem.Trim.Length > 0, cstr_mensagem & vbCrLf, "") &
                                 "Favor selecione outro registro.",
                                 Default_MessageBox_System,
                                 MessageBoxButtons.OK,
                                 MessageBoxIcon.Information)

                Exit Sub

            Else

                '  atualizando o campo data, quando o ponto é localizado
                Gbx_Ponto_Notavel_Retirar.Update()

            End If

            '  localizando o patrimônio
            Search_Patrimony_Region()

        End If

    End Sub

    ''' <summary>
    ''' Loads the point to be installed. The checks run in order: the movement type must be set
    ''' (error message otherwise), Id must be positive (silently ignored otherwise), and the
    ''' patrimony must be set (message and focus otherwise). Only then is the point searched.
    ''' </summary>
    Private Sub Search_Notable_Point_New(ByVal Id As Double)

        Dim cstr_mensagem As String = String.Empty

        '  analisando campo tipo de movimento
        If Numeric_Only(Txt_Id_Tipo_Pnt_Movimento.Text) > 0 Then

            If Id > 0 Then

                If Numeric_Only(Txt_Id_Pat.Text) > 0 Then

                    '  atualizando o campo chave
                    If Numeric_Only(Txt_Id_Ponto_Notavel_New.Text) = 0 OrElse Txt_Id_Ponto_Notavel_New.Text <> Id Then
                        Txt_Id_Ponto_Notavel_New.Text = Id
                    End If

                    '  tentando localizar o ponto com a chave
                    If Not Set_Dmv_Notable_Point(Me, CDbl(Id), "New", Get_Criterion_Notable_Point_Situation_Dmv(Txt_Id_Tipo_Pnt_Movimento.Text)) Then

                        ' The situation used for the rule message depends on the selected movement
                        ' type, matching the criterion used in the search above.
                        cstr_mensagem = get_Message_Rule_Notable_Point_Situation(Get_Id_Situation_Notable_Point_Dmv(Txt_Id_Tipo_Pnt_Movimento.Text))

                        MessageBox.Show("O ponto notável não existe ou não atende as regras!" & vbCrLf &
                                        IIf(cstr_mensagem.Trim.Length > 0, cstr_mensagem & vbCrLf, "") &
                                         "Favor selecione outro registro.",
                                         Default_MessageBox_System,
                                         MessageBoxButtons.OK,
                                         MessageBoxIcon.Information)

                        Exit Sub

                    Else

                        '  atualizando o campo data, quando o ponto é localizado
                        Gbx_Ponto_Notavel_Instalar.Update()

                    End If

                    '  localizando o patrimônio
                    Search_Patrimony_Region()

                Else

                    ' No point search is made without a patrimony; the cursor returns to the
                    ' patrimony box for correction.
                    MessageBox.Show("O código do patrimônio não foi definido!",
                                    Default_MessageBox_System,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Information)

                    '  posicionando o cursor no patrimônio
                    With Txt_Id_Pat
                        .Focus()
                        .SelectAll()
                    End With

                End If

            End If

        Else

            MessageBox.Show("O tipo do movimento não foi selecionado!" & vbCrLf &
                            "Favor verifique.",
                            Default_MessageBox_System,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)

        End If

    End Sub

    ''' <summary>
    ''' Routes a search result by table and by istr_aux_search. For a table other than the patrimony
    ''' table with an empty istr_aux_search, the generic sub-table fill runs. With a non-empty
    ''' istr_aux_search, the patrimony branch is never reached even for the patrimony table.
    ''' </summary>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)

        '  efetuando a busca de acordo com a tabela secundária
        If Table_Name <> CO_Table_Pat AndAlso istr_aux_search.Trim.Length = 0 Then

            ' Control fields are looked up by the table name with backticks removed.
            Search_Sub_Table_Default(Id,
                                     Table_Name,
                                     Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, ""),
                                     "",
                                     CO_Navigate_Broad,
                                     "",
                                     "",
                                     Nothing)

        ElseIf istr_aux_search.Length > 0 Then

            ' The match is case-insensitive and not exclusive: a value containing both "old" and
            ' "new" runs both point searches, old first.
            If istr_aux_search.ToLower.Contains("old") Then

                '  efetuando a localização do ponto notável a retirar
                Search_Notable_Point_Old(Id)

            End If

            If istr_aux_search.ToLower.Contains("new") Then

                '  efetuando a localização do ponto notável a instalar
                Search_Notable_Point_New(Id)

            End If

        ElseIf Table_Name = CO_Table_Pat Then

            '  efetuando a localização do patrimônio de referência
            Set_Pat_Id(Me, Nothing, True, Id, Get_Criterion_Id_Type_Patrimony_In_Type_Pnt_Moviment(CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0))))

            ' The region search runs only if Set_Pat_Id left a positive id in the patrimony box.
            If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then

                '  efetuando a localização do patrimônio de referência
                Search_Patrimony_Region()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Loads the commercial service order, sets both date pickers, then refreshes patrimony,
    ''' warehouse report and requisition in that order. The later lookups read text boxes that the
    ''' order load fills.
    ''' </summary>
    Private Sub Search_Service_Order_Commercial(ByVal Sequencia_Os As Long,
                                                ByVal Protocolo As Double,
                                                ByVal Sub_Protocolo As Long)

        '  bloqueando a variável de controle de evento na mudança da data
        ibln_control_search = False

        '  efetuando a localização da ordem de serviço do portal comercial
        idte_os_conclusion = Set_Dmv_Os_Comercial(Me, Sequencia_Os, Protocolo, Sub_Protocolo)

        '  desbloqueando variável de controle
        ibln_control_search = True

        ' A stored movement year below 1951 makes both pickers take the order's conclusion date.
        ' Otherwise both take idte_Moviment; for example, a stored 1900 date yields the conclusion
        ' date.
        If idte_Moviment.Year < 1951 Then

            Dtp_Dt_Instalacao.Value = idte_os_conclusion
            Dtp_Dt_Retirada.Value = idte_os_conclusion

        Else

            Dtp_Dt_Instalacao.Value = idte_Moviment
            Dtp_Dt_Retirada.Value = idte_Moviment

        End If

        '  localizando o patrimônio
        Search_Patrimony()

        '  localizando o laudo de almoxarifado
        Search_Report_Warehouse()

        '  localizando a requisição de almoxarifado
        Search_Requisition_Warehouse()

    End Sub

    ''' <summary>
    ''' Only an editable patrimony box is re-resolved. A positive id reloads its period; otherwise a
    ''' patrimony is searched by date and movement-type criterion. The region detail is refreshed in
    ''' every case.
    ''' </summary>
    Private Sub Search_Patrimony()

        '  efetuando a localização do patrimônio de referência
        If Not Txt_Id_Pat.ReadOnly Then
            If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then
                Set_Pat_Period(Me, CDbl(Txt_Id_Pat.Text), True, False)
            Else
                ' Uses the later of the two picker dates; installation 10/03 with removal 05/03
                ' searches by 10/03.
                Set_Pat_Id(Me,
                           CDate(IIf(Dtp_Dt_Instalacao.Value >= Dtp_Dt_Retirada.Value, Dtp_Dt_Instalacao.Value, Dtp_Dt_Retirada.Value)),
                           True,
                           0,
                           Get_Criterion_Id_Type_Patrimony_In_Type_Pnt_Moviment(CDbl(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0))))
            End If
        End If

        '  efetuando a localização do patrimônio de referência
        Search_Patrimony_Region()

    End Sub

    ''' <summary>
    ''' Refreshes patrimony detail separately for each side. The "New" side uses the new region and
    ''' installation date, and the "Old" side uses the old region and removal date. Each side needs
    ''' both a positive patrimony id and a positive region id.
    ''' </summary>
    Private Sub Search_Patrimony_Region()

        If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then

            If CDbl(IIf(IsNumeric(Txt_Id_Regiao_New.Text), Txt_Id_Regiao_New.Text, 0)) > 0 Then

                Set_Pat_Det_Movement(Me,
                                     CDbl(Txt_Id_Pat.Text),
                                     Txt_Id_Regiao_New.Text,
                                     Dtp_Dt_Instalacao.Value,
                                     "ODI",
                                     "New")

            End If

        End If

        If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then

            If CDbl(IIf(IsNumeric(Txt_Id_Regiao_Old.Text), Txt_Id_Regiao_Old.Text, 0)) > 0 Then

                Set_Pat_Det_Movement(Me,
                                     CDbl(Txt_Id_Pat.Text),
                                     Txt_Id_Regiao_Old.Text,
                                     Dtp_Dt_Retirada.Value,
                                     "ODD",
                                     "Old")

            End If

        End If

    End Sub

    ''' <summary>
    ''' Non-numeric report id or service order sequence are passed as 0; Other_Report is passed
    ''' through unchanged.
    ''' </summary>
    Private Sub Search_Report_Warehouse(Optional ByVal Other_Report As Boolean = False)

        '  localizando o laudo
        Set_Dmv_Laudo_Almoxarifado(Me,
                                   CDbl(IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)),
                                   CLng(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)),
                                   Other_Report,
                                   "",
                                   "")

    End Sub

    ''' <summary>
    ''' Same zero substitution for the requisition, service order sequence, protocol and
    ''' sub-protocol boxes.
    ''' </summary>
    Private Sub Search_Requisition_Warehouse(Optional ByVal Other_Requisition As Boolean = False)

        '  localizando a requisição
        Set_Dmv_Requisicao_Almoxarifado(Me,
                                        CDbl(IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)),
                                        CLng(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)),
                                        CDbl(IIf(IsNumeric(Txt_Id_Os_Comercial.Text), Txt_Id_Os_Comercial.Text, 0)),
                                        CLng(IIf(IsNumeric(Txt_Id_Sub_Os_Comercial.Text), Txt_Id_Sub_Os_Comercial.Text, 0)),
                                        Other_Requisition,
                                        "")

    End Sub

    ''' <summary>
    ''' True when the point id is already registered under the current project
    ''' (icls_Parameters_Forms.Id_Project) in the project point table.
    ''' </summary>
    Private Function Valid_Exists_Id_Notable_Point_Prj(ByVal Id As Double) As Boolean

        Valid_Exists_Id_Notable_Point_Prj = _
        Valid_Registry_Table(CO_Column_Id_Ponto_Notavel,
                             CO_Table_Prj_Ponto_Notavel,
                             "`id_prj` = " & icls_Parameters_Forms.Id_Project & " AND " &
                             CO_Column_Id_Ponto_Notavel & " = " & Id,
                             Integracao.BD_Falcon)

    End Function

    ''' <summary>
    ''' Scans the given grid for a row whose point id cell equals Id and stops at the first match.
    ''' The column name is the constant with backticks stripped; an empty grid returns False.
    ''' </summary>
    Private Function Valid_Exists_Id_Notable_Point_DataGridView(ByRef DataGridView_Owner As DataGridView,
                                                                ByVal Id As Double) As Boolean

        Valid_Exists_Id_Notable_Point_DataGridView = False

        For Each rowData As DataGridViewRow In DataGridView_Owner.Rows

            With rowData

                If .Cells(CO_Column_Id_Ponto_Notavel.Replace("`", "")).Value = Id Then

                    Valid_Exists_Id_Notable_Point_DataGridView = True

                    Exit For

                End If

            End With

        Next

    End Function

    ''' <summary>
    ''' Scans Dwg_Ponto_Notavel_Laudo_Dmv for a row whose id_laudo_almox equals Id; False when no
    ''' row matches.
    ''' </summary>
    Private Function Valid_Exists_Id_Report_Warehouse_DataGridView(ByVal Id As Double) As Boolean

        '  localizando o registro no grid
        Valid_Exists_Id_Report_Warehouse_DataGridView = False

        '  percorrendo as linhas do grid
        For Each rowData As DataGridViewRow In Dwg_Ponto_Notavel_Laudo_Dmv.Rows

            With rowData
                If .Cells("id_laudo_almox").Value = Id Then
                    Valid_Exists_Id_Report_Warehouse_DataGridView = True
                    Exit For
                End If
            End With
        Next

    End Function

    ''' <summary>
    ''' Scans Dwg_Ponto_Notavel_Laudo_Dmv for a row whose id_saida_almox equals Id, stopping at the
    ''' first match.
    ''' </summary>
    Private Function Valid_Exists_Id_Requisition_Warehouse_DataGridView(ByVal Id As Double) As Boolean

        '  localizando o registro no grid
        Valid_Exists_Id_Requisition_Warehouse_DataGridView = False

        '  percorrendo as linhas do grid
        For Each rowData As DataGridViewRow In Dwg_Ponto_Notavel_Laudo_Dmv.Rows

            With rowData
                If .Cells("id_saida_almox").Value = Id Then
                    Valid_Exists_Id_Requisition_Warehouse_DataGridView = True
                    Exit For
                End If
            End With
        Next

    End Function

End Class
