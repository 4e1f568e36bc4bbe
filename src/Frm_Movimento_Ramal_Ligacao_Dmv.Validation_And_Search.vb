' Validates material totals and looks up the data for a form that removes one service connection
' ("Old") and installs another ("New"). The search methods load each side by id. They count the
' consumer units linked to it, totalize its materials and refresh the patrimony details for its
' region. Localizar_Sub_Tabelas sends lookup results to these methods using istr_aux_search or the
' table name. Search_Service_Order_Commercial sets both dates and then runs the patrimony, report
' and requisition lookups in turn. Valid_Report and Valid_Out turn the nonzero differences in two
' grids into messages in two analysis text boxes, and Set_Text_Report builds the narrative text.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Permission
Partial Public Class Frm_Movimento_Ramal_Ligacao_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the report analysis from an empty box. A nonzero length difference is reported in
    ''' preference to a kilogram difference, so each row gives at most one message. For example, a
    ''' row with a length difference of 0 and a kg difference of 2.5 yields only the kilogram
    ''' message.
    ''' </summary>
    Private Sub Valid_Report()
        Txt_Analise_Laudo.Clear()
        With Dwg_Valida_Total_Retirar
            If .Rows.Count > 0 Then
                For Each Rs_Row As DataGridViewRow In .Rows
                    With Rs_Row
                        If .Cells("vl_comprimento_diferenca").Value <> 0 Then
                            Set_Valid_Report("O material " & .Cells("id_material").Value & " - " & .Cells("ds_material").Value & ", está com a diferença de " & .Cells("vl_comprimento_diferenca").Value & " no total do comprimento do laudo!")
                        ElseIf .Cells("vl_kg_diferenca").Value <> 0 Then
                            Set_Valid_Report("O material " & .Cells("id_material").Value & " - " & .Cells("ds_material").Value & ", está com a diferença de " & .Cells("vl_kg_diferenca").Value & " no total de quilos do laudo!")
                        End If
                    End With
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Works like Valid_Report but on the installation totals grid and writes to the requisition
    ''' box. The dependency check runs after the loop, so its warning always comes after any
    ''' difference messages.
    ''' </summary>
    Private Sub Valid_Out()
        Txt_Analise_Requisicao.Clear()
        With Dwg_Valida_Total_Instalar
            If .Rows.Count > 0 Then
                For Each Rs_Row As DataGridViewRow In .Rows
                    With Rs_Row
                        If .Cells("vl_comprimento_diferenca").Value <> 0 Then
                            Set_Valid_Out("O material " & .Cells("id_material").Value & " - " & .Cells("ds_material").Value & ", está com a diferença de " & .Cells("vl_comprimento_diferenca").Value & " no total do comprimento da requisição!")
                        ElseIf .Cells("vl_kg_diferenca").Value <> 0 Then
                            Set_Valid_Out("O material " & .Cells("id_material").Value & " - " & .Cells("ds_material").Value & ", está com a diferença de " & .Cells("vl_kg_diferenca").Value & " no total de quilos da requisição!")
                        End If
                    End With
                Next
            End If
        End With
        Call Valid_Call_Extension_Dependecy()
    End Sub

    ''' <summary>
    ''' With an empty box the first message becomes " - msg". Later messages are joined as "; - msg"
    ''' on the same line. Text that is only whitespace counts as empty.
    ''' </summary>
    Private Sub Set_Valid_Report(ByVal Message As String)
        With Txt_Analise_Laudo
            .Text &= IIf(.Text.Trim.Length > 0, ";", "") & " - " & Message
            .Refresh()
        End With
    End Sub

    ''' <summary>
    ''' Uses a line break instead of ";", so each message sits on its own line. This is also how the
    ''' multi-line warning from Valid_Call_Extension_Dependecy is appended.
    ''' </summary>
    Private Sub Set_Valid_Out(ByVal Message As String)
        With Txt_Analise_Requisicao
            .Text &= IIf(.Text.Trim.Length > 0, vbCrLf, "") & " - " & Message
            .Refresh()
        End With
    End Sub

    ''' <summary>
    ''' The warning needs three things at once: the movement rule is the removal rule,
    ''' ibln_id_almox_laudo is set, and more than one consumer unit is counted. Txt_Qtd_Uc_Old is
    ''' filled by Search_Call_Extension_Old, and non-numeric text there counts as 0.
    ''' </summary>
    Private Sub Valid_Call_Extension_Dependecy()
        Dim dependency As Boolean = False
        With icls_Parameters_Forms
            ' The Nothing check guards the read of Rule_Mov, which is inside the With block on the
            ' same object.
            If Not IsNothing(icls_Parameters_Forms) Then
                If .Rule_Mov = CO_Rule_Mov_Eq_Remove Then
                    dependency = True
                End If
            End If
        End With
        If dependency AndAlso ibln_id_almox_laudo AndAlso CInt(IIf(IsNumeric(Txt_Qtd_Uc_Old.Text), Txt_Qtd_Uc_Old.Text, 0)) > 1 Then
            Set_Valid_Out("AVISOS:" & vbCrLf & _
                          "- Este ramal possui um laudo de desativação." & vbCrLf & _
                          "- Este ramal está vinculado a outras Unidades Consumidoras." & vbCrLf & vbCrLf & _
                          "PROCEDIMENTO:" & vbCrLf & _
                          "- Você precisa desativar as outras Unidaddes Consumidoras, ou" & vbCrLf & _
                          "- Você precisa trocar o ramal das outras Unidaddes Consumidoras.")
        End If
    End Sub

    ''' <summary>
    ''' Fills Txt_Parecer only when a positive motive id is entered; otherwise the existing text
    ''' stays. The installation date of the old connection falls back to 1900-01-01 when the view
    ''' lookup finds nothing.
    ''' </summary>
    Private Sub Set_Text_Report()
        Dim id_tipo_eq_movimento As Double = 2
        Dim Ds_Tipo_Eq_Movimento As String = String.Empty
        Dim Dt_Instalacao As Date = CDate(Get_Value_Field_Table("`dt_instalacao`", CO_View_Ramal_Ligacao, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao_Old.Text), Txt_Id_Ramal_Ligacao_Old.Text, 0)), "1900-01-01", Integracao.BD_Falcon, False, False))
        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Motivo_Movimento.Text), Txt_Id_Tipo_Motivo_Movimento.Text, 0)) > 0 Then
            ' Motive 6 or a checked Chk_Desativa selects movement type 3, and any other case
            ' selects type 2. The lowercased description of that type becomes the verb in the
            ' sentence.
            If CDbl(Txt_Id_Tipo_Motivo_Movimento.Text) = 6 OrElse Chk_Desativa.Checked Then
                id_tipo_eq_movimento = 3
            Else
                id_tipo_eq_movimento = 2
            End If
            Ds_Tipo_Eq_Movimento = Get_Value_Field_Table("descricao", CO_Table_Tipo_Eq_Movimento, "`id` = " & id_tipo_eq_movimento, "", Integracao.BD_Falcon, False, False)
            ' The neutral-material clause is added only when the neutral id is numeric and
            ' positive, so a phase-only connection gives no "e o neutro" part.
            Txt_Parecer.Text = "O ramal de ligação com registro " & Numeric_Only(Txt_Id_Ramal_Ligacao_New.Text) & " / " & Txt_Sg_Ramal_Ligacao_New.Text.Trim & " - " & Txt_Ds_Ramal_Ligacao_New.Text.Trim & ", sendo a última movimentação de instalação em " & Format(Dt_Instalacao, "dd/MM/yyyy") & " no perímetro " & Txt_Ds_Regiao_Old.Text.ToLower & ", vinculado ao código do almoxarifado da fase " & Txt_Id_Material_Almox_Fase_Old.Text & " - " & Txt_Ds_Material_Almox_Fase_Old.Text.Trim & IIf(CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_Neutro_Old.Text), Txt_Id_Material_Almox_Neutro_Old.Text, 0)) > 0, " e o neutro " & Txt_Id_Material_Almox_Neutro_Old.Text & " - " & Txt_Ds_Material_Almox_Neutro_Old.Text, "") & ", foi " & Ds_Tipo_Eq_Movimento.ToLower & " em " & Format(Dtp_Dt_Retirada.Value, "dd/MM/yyyy") & " pelo motivo ( " & Txt_Ds_Tipo_Motivo_Movimento.Text.ToLower & " ). " & "Realizado pela ordem de serviço de número " & Txt_Sequencia_Os.Text & ", com protocolo ( " & Txt_Id_Os_Comercial.Text & " - " & Txt_Id_Sub_Os_Comercial.Text & "), serviço solicitado " & Txt_Class_Comercial.Text & ". " & "Registrado no patrimônio de referênccia (" & Txt_Ds_Pat.Text & ") com tipo ( " & Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text & " ) na ordem " & Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text & " e sub-ordem " & Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text & "."
        End If
    End Sub

    ''' <summary>
    ''' Does nothing for ids of 0 or below. The id is written to the text box first because the
    ''' consumer-unit count below reads the id from that box. Only connections that meet the
    ''' installed-situation criterion are accepted.
    ''' </summary>
    Private Sub Search_Call_Extension_Old(ByVal Id As Double)
        If Id > 0 Then
            If CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao_Old.Text), Txt_Id_Ramal_Ligacao_Old.Text, 0)) = 0 OrElse Not Txt_Id_Ramal_Ligacao_Old.Text = Id Then
                Txt_Id_Ramal_Ligacao_Old.Text = Id
            End If
            If Set_Dmv_Call_Extension(Me, Id, "Old", Get_Criterion_Plot_Call_Extension_Situation_Installed) Then
                Gbx_Ramal_Ligacao_Retirar.Update()
                ' The table name is CO_Table_Un_Consumidor with its backticks removed and "_dlo"
                ' appended, filtered on the connection id column.
                Txt_Qtd_Uc_Old.Text = Get_Count_Registry_Table(CO_Table_Un_Consumidor.Replace("`", "") & "_dlo", CO_Column_Id_Ramal_Ligacao & " = " & CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao_Old.Text), Txt_Id_Ramal_Ligacao_Old.Text, 0)), Integracao.BD_Falcon)
                Totalize_Retired()
                ' The region patrimony refresh runs only when a patrimony id is already set.
                If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then Search_Patrimony_Region()
            Else
                MessageBox.Show("O ramal de ligação não existe ou não atende as regras!" & vbCrLf & "Favor selecione outro registro.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The new side requires a patrimony id first. Without one, the user is told and focus moves to
    ''' the patrimony box, and no connection lookup is made. It accepts connections through the
    ''' no-bond criterion.
    ''' </summary>
    Private Sub Search_Call_Extension_New(ByVal Id As Double)
        If Id > 0 Then
            If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then
                If CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao_New.Text), Txt_Id_Ramal_Ligacao_New.Text, 0)) = 0 OrElse Not Txt_Id_Ramal_Ligacao_New.Text = Id Then
                    Txt_Id_Ramal_Ligacao_New.Text = Id
                End If
                If Not Set_Dmv_Call_Extension(Me, Id, "New", Get_Criterion_Plot_Call_Extesion_Situation_No_Bong) Then
                    MessageBox.Show("O ramal de ligação não existe ou não atende as regras!" & vbCrLf & "Favor selecione outro registro.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    Gbx_Ramal_Ligacao_Instalar.Update()
                    Txt_Qtd_Uc_New.Text = Get_Count_Registry_Table(CO_Table_Un_Consumidor.Replace("`", "") & "_dlo", CO_Column_Id_Ramal_Ligacao & " = " & CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao_New.Text), Txt_Id_Ramal_Ligacao_New.Text, 0)), Integracao.BD_Falcon)
                    Totalize_Install()
                    ' Called without a check, because the patrimony id was already confirmed
                    ' positive above.
                    Search_Patrimony_Region()
                End If
            Else
                MessageBox.Show("O código do patrimônio não foi definido!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Txt_Id_Pat.Focus()
                Txt_Id_Pat.SelectAll()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Routes a lookup result in three ways. A non-patrimony table with a blank istr_aux_search
    ''' goes to the default sub-table search. A non-empty istr_aux_search is matched
    ''' case-insensitively on "old" and "new", and both can run. The patrimony table with an empty
    ''' istr_aux_search sets the patrimony. A whitespace-only istr_aux_search with the patrimony
    ''' table reaches the second branch and matches neither word.
    ''' </summary>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        If Not Table_Name = CO_Table_Pat AndAlso istr_aux_search.Trim.Length = 0 Then
            Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, ""), "", CO_Navigate_Broad, "", "", Nothing)
        ElseIf istr_aux_search.Length > 0 Then
            If istr_aux_search.ToLower.Contains("old") Then Search_Call_Extension_Old(Id)
            If istr_aux_search.ToLower.Contains("new") Then Search_Call_Extension_New(Id)
        ElseIf Table_Name = CO_Table_Pat Then
            Set_Pat_Id(Me, Nothing, True, Id, 0)
            If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then Search_Patrimony_Region()
        End If
    End Sub

    ''' <summary>
    ''' ibln_control_search stays False while the order loads and is True afterwards.
    ''' </summary>
    Private Sub Search_Service_Order_Commercial(ByVal Sequencia_Os As Double, ByVal Protocolo As Double, ByVal Sub_Protocolo As Long)
        ibln_control_search = False
        idte_os_conclusion = Set_Dmv_Os_Comercial(Me, Sequencia_Os, Protocolo, Sub_Protocolo)
        ibln_control_search = True
        ' A movement year before 1951 makes both pickers take the order's conclusion date.
        ' Otherwise both take idte_moviment, so installation and removal always start out equal.
        If idte_moviment.Year < 1951 Then
            Dtp_Dt_Instalacao.Value = idte_os_conclusion
            Dtp_Dt_Retirada.Value = idte_os_conclusion
        Else
            Dtp_Dt_Instalacao.Value = idte_moviment
            Dtp_Dt_Retirada.Value = idte_moviment
        End If
        ' The patrimony lookup runs before the report and requisition lookups. When no patrimony
        ' id is typed, Search_Patrimony picks one from the dates just set.
        Search_Patrimony()
        Search_Report_Warehouse()
        Search_Requisition_Warehouse()
    End Sub

    ''' <summary>
    ''' Only acts on the patrimony when its box is editable. A typed positive id loads that
    ''' patrimony's period. Otherwise a patrimony is chosen from the later of the two dates. The
    ''' region refresh runs either way.
    ''' </summary>
    Private Sub Search_Patrimony()
        If Not Txt_Id_Pat.ReadOnly Then
            If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then
                Set_Pat_Period(Me, CDbl(Txt_Id_Pat.Text), True, False)
            Else
                Set_Pat_Id(Me, IIf(Dtp_Dt_Instalacao.Value >= Dtp_Dt_Retirada.Value, Dtp_Dt_Instalacao.Value, Dtp_Dt_Retirada.Value), True, 0, 1)
            End If
        End If
        Search_Patrimony_Region()
    End Sub

    ''' <summary>
    ''' Each side is refreshed separately and only when both the patrimony id and that side's region
    ''' id are positive. The new side uses the installation date with "ODI", and the old side uses
    ''' the removal date with "ODD".
    ''' </summary>
    Private Sub Search_Patrimony_Region()
        If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_Id_Regiao_New.Text), Txt_Id_Regiao_New.Text, 0)) > 0 Then
            Set_Pat_Det_Movement(Me, CDbl(Txt_Id_Pat.Text), CLng(Txt_Id_Regiao_New.Text), Dtp_Dt_Instalacao.Value, "ODI", "New")
        End If
        If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_Id_Regiao_Old.Text), Txt_Id_Regiao_Old.Text, 0)) > 0 Then
            Set_Pat_Det_Movement(Me, CDbl(Txt_Id_Pat.Text), CLng(Txt_Id_Regiao_Old.Text), Dtp_Dt_Retirada.Value, "ODD", "Old")
        End If
    End Sub

    ''' <summary>
    ''' Non-numeric report or order numbers are passed as 0. The not-found message is shown only
    ''' when an old connection is loaded.
    ''' </summary>
    Private Sub Search_Report_Warehouse(Optional ByVal Other_Report As Boolean = False)
        If Not Set_Dmv_Laudo_Almoxarifado(Me, CDbl(IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)), CLng(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)), Other_Report, "", "") Then
            If CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao_Old.Text), Txt_Id_Ramal_Ligacao_Old.Text, 0)) > 0 Then
                MessageBox.Show("Não foi possível encontrar o laudo de desativação para essa ordem de serviço!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The result of Set_Dmv_Requisicao_Almoxarifado is not checked, so a failed lookup shows no
    ''' message here.
    ''' </summary>
    Private Sub Search_Requisition_Warehouse(Optional ByVal Other_Requisition As Boolean = False)
        Set_Dmv_Requisicao_Almoxarifado(Me, CDbl(IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)), CLng(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)), CDbl(IIf(IsNumeric(Txt_Id_Os_Comercial.Text), Txt_Id_Os_Comercial.Text, 0)), CLng(IIf(IsNumeric(Txt_Id_Sub_Os_Comercial.Text), Txt_Id_Sub_Os_Comercial.Text, 0)), Other_Requisition, "")
    End Sub

    ''' <summary>
    ''' Scans the rows in a straight loop and stops at the first row whose id_laudo_almox equals Id.
    ''' An empty grid returns False.
    ''' </summary>
    Private Function Valid_Exists_Id_Report_Warehouse_DataGridView(ByVal Id As Double) As Boolean
        Dim blnresult As Boolean = False
        For Each Rs_Row As DataGridViewRow In Dwg_Ramal_Ligacao_Laudo_Dmv.Rows
            With Rs_Row
                If .Cells("id_laudo_almox").Value = Id Then
                    blnresult = True
                    Exit For
                End If
            End With
        Next
        Return blnresult
    End Function

    ''' <summary>
    ''' Scans Dwg_Ramal_Ligacao_Laudo_Dmv in the same way as the report check, matching on the
    ''' id_saida_almox column.
    ''' </summary>
    Private Function Valid_Exists_Id_Requisition_Warehouse_DataGridView(ByVal Id As Double) As Boolean
        Dim blnresult As Boolean = False
        For Each Rs_Row As DataGridViewRow In Dwg_Ramal_Ligacao_Laudo_Dmv.Rows
            With Rs_Row
                If .Cells("id_saida_almox").Value = Id Then
                    blnresult = True
                    Exit For
                End If
            End With
        Next
        Return blnresult
    End Function

End Class
