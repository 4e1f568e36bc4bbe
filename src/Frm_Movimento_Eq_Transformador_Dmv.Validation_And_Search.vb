' Validates a transformer swap against warehouse data, writes the movement narrative, and runs the
' searches that fill the removed ("Old") and installed ("New") transformer sections.
' Valid_Information clears both analysis boxes, checks the removed unit's material against the
' rows in Dwg_Laudo_Det_Almox and the installed unit's material against Dwg_Saida_Det_Almox, then
' rebuilds Txt_Parecer. Lookups come in through Localizar_Sub_Tabelas, which uses istr_aux_search
' to send the id to the Old or New search or to the patrimony lookup. Both equipment searches
' finish in Search_Patrimony_Region. Search_Service_Order_Commercial clears Ibln_control_search
' while it loads order data and sets it again afterwards.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_DataGrid
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head

Partial Public Class Frm_Movimento_Eq_Transformador_Dmv
    Inherits System.Windows.Forms.Form

#Region "Objeto"
    ''' <summary>
    ''' When Ibln_control_search is True, every line break is removed so the assessment stays on one
    ''' line. Assigning Text here raises TextChanged again, but that second pass finds nothing to
    ''' replace.
    ''' </summary>
    Private Sub Txt_Parecer_TextChanged(sender As Object, e As EventArgs) Handles Txt_Parecer.TextChanged
        ' Search_Service_Order_Commercial sets this flag to False while Set_Dmv_Os_Comercial fills
        ' the form, so text loaded then keeps its line breaks.
        If Ibln_control_search = True Then
            sender.Text = sender.Text().ToString.Replace(vbNewLine, "")
        End If
    End Sub
#End Region

#Region "Auxiliar"
    Private Sub Valid_Information()
        Dim ldbl_aux_search_old As Double
        Dim ldbl_aux_search_new As Double

        ' Empty or non-numeric text becomes 0. A 0 makes the validators below report a missing
        ' material relationship instead of searching the grid.
        ldbl_aux_search_old = IIf(IsNumeric(Txt_Id_Material_Almox_Old.Text) = True, Txt_Id_Material_Almox_Old.Text, 0)
        ldbl_aux_search_new = IIf(IsNumeric(Txt_Id_Material_Almox_New.Text) = True, Txt_Id_Material_Almox_New.Text, 0)

        ' Both boxes are cleared first because Set_Valid_Report and Set_Valid_Out only append.
        ' Without this, each run would add the previous messages again.
        Txt_Analise_Requisicao.Clear()
        Txt_Analise_Laudo.Clear()

        ' Each side is checked only when its transformer id is filled. A form with only the
        ' removal side gets no requisition messages.
        If IIf(IsNumeric(Txt_Id_Eq_Transformador_Old.Text) = True, Txt_Id_Eq_Transformador_Old.Text, 0) > 0 Then
            Call Valid_Material_Report(ldbl_aux_search_old)
        End If

        If IIf(IsNumeric(Txt_Id_Eq_Transformador_New.Text) = True, Txt_Id_Eq_Transformador_New.Text, 0) > 0 Then
            Call Valid_Material_Out(ldbl_aux_search_new)
        End If

        ' The narrative is rebuilt on every run, whatever messages were produced above.
        Call Set_Text_Report()
    End Sub
    ''' <summary>
    ''' Nested checks: transformer id, then warehouse report id, then material id. The first level
    ''' that fails writes a single message and stops the checks.
    ''' </summary>
    Private Sub Valid_Material_Report(ByVal Id_Material_Almox As Double)
        Dim lbln_valid As Boolean = False

        If IIf(IsNumeric(Txt_Id_Eq_Transformador_Old.Text) = True, Txt_Id_Eq_Transformador_Old.Text, 0) > 0 Then
            If IIf(IsNumeric(Txt_Id_Laudo_Almox.Text) = True, Txt_Id_Laudo_Almox.Text, 0) > 0 Then
                If Not Id_Material_Almox <= 0 Then
                    ' IsValid_Material_Report returns True when the report grid is empty, so a
                    ' report without detail rows passes here.
                    lbln_valid = IsValid_Material_Report(Id_Material_Almox)
                    If lbln_valid = False Then
                        Call Set_Valid_Report("O código do material do equipamento transformador a retirar não existe no laudo.")
                    End If

                    ' This check also runs when the material was not found. In that case no row
                    ' matches, so it returns False and adds nothing.
                    If IsValid_Disabled_Material_Report(Id_Material_Almox) = True Then
                        If Chk_Desativa.Checked = False Then
                            Call Set_Valid_Out("O material no laudo foi para desativação, você precisa marcar o campo desativa!")
                        End If
                    End If
                Else
                    Call Set_Valid_Report("Não existe relacionamento do equipamento transformador com o código do material no almoxarifado.")
                End If
            Else
                Call Set_Valid_Report("Não foi informado o laudo do almoxarifado.")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when a row with this source material has destino "desativação" and
    ''' almox_destino "ms", compared case-insensitively. An empty grid returns False, so the
    ''' caller then does not ask for Chk_Desativa.
    ''' </summary>
    Private Function IsValid_Disabled_Material_Report(ByVal Id_Material As Double) As Boolean
        Dim ldgw_DataGrid As DataGridView
        Dim ldtr_row As DataGridViewRow
        Dim lbln_validade As Boolean = False
        ldgw_DataGrid = Dwg_Laudo_Det_Almox
        If ldgw_DataGrid.Rows.Count > 0 Then
            For Each ldtr_row In ldgw_DataGrid.Rows
                If ldtr_row.Cells("id_material_origem").Value = Id_Material Then
                    If ldtr_row.Cells("destino").Value.ToString.ToLower = "desativação" Then
                        If ldtr_row.Cells("almox_destino").Value.ToString.ToLower = "ms" Then

                            lbln_validade = True
                            ' The first row that matches all three tests ends the scan.
                            Exit For
                        End If
                    End If
                End If
            Next
        Else
            lbln_validade = False
        End If

        IsValid_Disabled_Material_Report = lbln_validade

    End Function
    Private Sub Valid_Material_Out(ByVal Id_Material_Almox As Double)
        Dim lbln_valid As Boolean = False

        If IIf(IsNumeric(Txt_Id_Eq_Transformador_New.Text) = True, Txt_Id_Eq_Transformador_New.Text, 0) > 0 Then
            If IIf(IsNumeric(Txt_Id_Saida_Almox.Text) = True, Txt_Id_Saida_Almox.Text, 0) > 0 Then
                If Not Id_Material_Almox <= 0 Then
                    lbln_valid = IsValid_Material_Out(Id_Material_Almox)
                    If lbln_valid = False Then
                        Call Set_Valid_Out("O código do material do equipamento transformador a instalar não existe na requisição.")
                    End If
                Else
                    Call Set_Valid_Out("Não existe relacionamento do equipamento transformador com o código do material no almoxarifado.")
                End If
            Else
                Call Set_Valid_Out("Não foi informado a requisição do almoxarifado.")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Scans Dwg_Laudo_Det_Almox for a row whose id_material_origem equals the id. An empty grid
    ''' counts as valid, so only a loaded grid can reject. Example: origins 10 and 12 with id 11
    ''' gives False, and no rows gives True.
    ''' </summary>
    Private Function IsValid_Material_Report(ByVal Id_Material As Double) As Boolean
        Dim ldgw_DataGrid As DataGridView
        Dim ldtr_row As DataGridViewRow
        Dim lbln_validade As Boolean = False
        ldgw_DataGrid = Dwg_Laudo_Det_Almox
        If ldgw_DataGrid.Rows.Count > 0 Then
            For Each ldtr_row In ldgw_DataGrid.Rows
                If ldtr_row.Cells("id_material_origem").Value = Id_Material Then
                    lbln_validade = True
                    Exit For
                End If
            Next
        Else
            lbln_validade = True
        End If

        IsValid_Material_Report = lbln_validade

    End Function
    ''' <summary>
    ''' Same rule as IsValid_Material_Report, applied to the requisition grid Dwg_Saida_Det_Almox
    ''' and its id_material column. An empty grid returns True.
    ''' </summary>
    Private Function IsValid_Material_Out(ByVal Id_Material As Double) As Boolean
        Dim ldgw_DataGrid As DataGridView
        Dim ldtr_row As DataGridViewRow
        Dim lbln_validade As Boolean = False
        ldgw_DataGrid = Dwg_Saida_Det_Almox
        If ldgw_DataGrid.Rows.Count > 0 Then
            For Each ldtr_row In ldgw_DataGrid.Rows
                If ldtr_row.Cells("id_material").Value = Id_Material Then
                    lbln_validade = True
                    Exit For
                End If
            Next
        Else
            lbln_validade = True
        End If

        IsValid_Material_Out = lbln_validade

    End Function
    ''' <summary>
    ''' Messages are joined on one line with "; - ". Example: an empty box plus "A" gives " - A",
    ''' then adding "B" gives " - A; - B". Refresh repaints the box right away.
    ''' </summary>
    Private Sub Set_Valid_Report(ByVal Message As String)
        With Txt_Analise_Laudo
            .Text &= IIf(.Text.Trim.Length > 0, ";", "") & " - " & Message
            .Refresh()
        End With
    End Sub
    ''' <summary>
    ''' Messages are placed on separate lines. Example: " - A", then a line break and " - B".
    ''' </summary>
    Private Sub Set_Valid_Out(ByVal Message As String)
        With Txt_Analise_Requisicao
            .Text &= IIf(Txt_Analise_Requisicao.Text.Trim.Length > 0, vbNewLine, "") & " - " & Message
            Txt_Analise_Requisicao.Refresh()
        End With
    End Sub
    Private Sub Set_Text_Report()
        Dim ldte_data_ref As Date
        Dim lstr_movimentacao As String = String.Empty
        Dim ldbl_aux_search As Double

        ' Movement type id 2 is the default. It becomes 3 when the motive id is 6 or Chk_Desativa
        ' is checked. The descricao of that id fills the verb in the narrative.
        ldbl_aux_search = 2
        ' This is the old transformer's installation date from the view. If no row is found, the
        ' default "1900-01-01" applies and the text shows 01/01/1900.
        ldte_data_ref = Get_Value_Field_Table("`dt_instalacao`", CO_View_Eq_Transformador, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Eq_Transformador_Old.Text) = True, Txt_Id_Eq_Transformador_Old.Text, 0)), "1900-01-01", Integracao.BD_Falcon, False, False)

        ' The narrative is written only when a motive is selected. Otherwise Txt_Parecer keeps its
        ' current text.
        If IIf(IsNumeric(Txt_Id_Tipo_Motivo_Movimento.Text) = True, Txt_Id_Tipo_Motivo_Movimento.Text, 0) > 0 Then

            ' The text is compared with the number 6 through implicit conversion. This is reached
            ' only after IsNumeric has passed.
            If Txt_Id_Tipo_Motivo_Movimento.Text = 6 OrElse Chk_Desativa.Checked = True Then
                ldbl_aux_search = 3
            Else
                ldbl_aux_search = 2
            End If

            lstr_movimentacao = CType(Get_Value_Field_Table("descricao", CO_Table_Tipo_Eq_Movimento, "`id` = " & ldbl_aux_search, "", Integracao.BD_Falcon, False, False), String)

            ' This assignment goes through Txt_Parecer_TextChanged. The concatenated text contains
            ' no line breaks, so it is kept as built.
            Txt_Parecer.Text = "O equipamento transformador com o número de série " & Numeric_Only(Txt_Nr_Serie_Old.Text) & " ( " & Txt_Ds_Eq_Transformador_Old.Text.Trim & " ), sendo" &
                                                " a última movimentação de instalação em " & Format(ldte_data_ref, "dd/MM/yyyy") & " no perímetro " & Txt_Ds_Regiao_Old.Text.ToLower & ", vinculado ao código do almoxarifado " & Txt_Id_Material_Almox_Old.Text & " ( " & Txt_Ds_Material_Almox_Old.Text.Trim & " ), foi " & lstr_movimentacao.ToLower & " em " & Format(Dtp_Dt_Retirada.Value, "dd/MM/yyyy") & " pelo motivo" &
                                                " ( " & Txt_Ds_Tipo_Motivo_Movimento.Text.ToLower & " ). Realizado pela ordem de serviço de número " & Txt_Sequencia_Os.Text & ", com" &
                                                " protocolo ( " & Txt_Id_Os_Comercial.Text & " - " & Txt_Id_Sub_Os_Comercial.Text & "), serviço solicitado " & Txt_Class_Comercial.Text & "." &
                                                " Registrado no patrimônio de referênccia (" & Txt_Ds_Pat.Text & ") com tipo ( " & Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text & " )" &
                                                " na ordem " & Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text & " e sub-ordem " & Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text & "."
        End If
    End Sub


#End Region

#Region "Search Equipamento Transformador"
    ''' <summary>
    ''' An Id of zero or less does nothing. A patrimony id is required unless an owner form other
    ''' than Frm_Cadastro_Prj opened this form. With no owner at all, the patrimony id is always
    ''' required.
    ''' </summary>
    Private Sub Search_Eq_Transformer_Old(ByVal Id As Double)
        If Not Id <= 0 Then
            If IIf(IsNumeric(Txt_Id_Pat.Text) = True, Txt_Id_Pat.Text, 0) > 0 Or (Me.Owner IsNot Nothing AndAlso Me.Owner.Name <> GetType(Frm_Cadastro_Prj).Name) Then
                ' The id is rewritten only when the box is empty, zero or different from the
                ' requested id.
                If IIf(IsNumeric(Txt_Id_Eq_Transformador_Old.Text) = True, Txt_Id_Eq_Transformador_Old.Text, 0) = 0 OrElse Not Txt_Id_Eq_Transformador_Old.Text = Id Then
                    Txt_Id_Eq_Transformador_Old.Text = Id
                End If

                ' Set_Dmv_Eq_Transformer fills the "Old" controls, using the criterion for
                ' installed equipment. On False, only the message is shown, and the id written
                ' above stays in the box.
                If Not Mod_Query.Set_Dmv_Eq_Transformer(Me, Id, "Old", Get_Criterion_Eq_Transformer_Situation_Position_Installed_Dmv) Then
                    MessageBox.Show("O equipamento transformador não existe ou não atende as regras!" & vbNewLine & "Favor selecione outro registro.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Else
                    With icls_Parameters_Forms
                        If Not IsNothing(icls_Parameters_Forms) Then
                            ' Unit fields come straight from the equipment table only when the
                            ' form parameters leave Id_Un_Transformador at 0.
                            If .Id_Un_Transformador = 0 Then
                                If Not Id <= 0 Then
                                    Txt_Id_Un_Transformador.Text = Get_Value_Field_Table("id_un_transformador", CO_Table_Eq_Transformador, "id = " & Id, 0, Integracao.BD_Falcon, False, True)
                                    Txt_In_Un_Transformador.Text = Get_Value_Field_Table("in_un_transformador", CO_Table_Eq_Transformador, "id = " & Id, 0, Integracao.BD_Falcon, False, True)
                                    Txt_Ds_Un_Transformador.Text = Get_Value_Field_Table("ds_un_transformador", CO_Table_Eq_Transformador, "id = " & Id, 0, Integracao.BD_Falcon, False, True)
                                End If
                            End If
                        End If
                    End With

                    Call Gbx_Eq_Transformador_Retirar.Update()

                    ' Reloads the patrimony detail for both regions using the data just filled in.
                    Call Search_Patrimony_Region()
                End If
            Else
                MessageBox.Show("O código do patrimônio não foi definido!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Txt_Id_Pat.Focus()
                Txt_Id_Pat.SelectAll()
            End If
        End If
    End Sub
    ''' <summary>
    ''' A movement point type must be selected first, because the "New" criterion is built from it.
    ''' The CLng call below is reached only after that value has passed IsNumeric and &gt; 0.
    ''' </summary>
    Private Sub Search_Eq_Transformer_New(ByVal Id As Double)
        If IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text) = True, Txt_Id_Tipo_Pnt_Movimento.Text, 0) > 0 Then
            If Not Id <= 0 Then
                If IIf(IsNumeric(Txt_Id_Pat.Text) = True, Txt_Id_Pat.Text, 0) > 0 Or (Me.Owner IsNot Nothing AndAlso Me.Owner.Name <> GetType(Frm_Cadastro_Prj).Name) Then
                    If IIf(IsNumeric(Txt_Id_Eq_Transformador_New.Text) = True, Txt_Id_Eq_Transformador_New.Text, 0) = 0 OrElse Not Txt_Id_Eq_Transformador_New.Text = Id Then
                        Txt_Id_Eq_Transformador_New.Text = Id
                    End If

                    If Not Mod_Query.Set_Dmv_Eq_Transformer(Me, Id, "New", Get_Criterion_Eq_Transformer_Situation_Position_In_Curse_Dmv(CLng(Txt_Id_Tipo_Pnt_Movimento.Text))) Then
                        MessageBox.Show("O equipamento transformador não existe ou não atende as regras!" & vbNewLine & "Favor selecione outro registro.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    Else
                        With icls_Parameters_Forms
                            If Not IsNothing(icls_Parameters_Forms) Then
                                '-->> Data Movimento
                                If .Rule_Mov = CO_Rule_Mov_Eq_Replace Then
                                    Txt_Id_Regiao_New.Text = Txt_Id_Regiao_Old.Text
                                    Txt_Sg_Regiao_New.Text = Txt_Sg_Regiao_Old.Text
                                    Txt_Ds_Regiao_New.Text = Txt_Ds_Regiao_Old.Text
                                End If
                            End If
                        End With

                        Call Gbx_Eq_Transformador_Instalar.Update()

                        Call Search_Patrimony_Region()
                    End If
                Else
                    MessageBox.Show("O código do patrimônio não foi definido!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    Txt_Id_Pat.Focus()
                    Txt_Id_Pat.SelectAll()
                End If
            End If
        Else
            MessageBox.Show("O tipo do movimento não foi selecionado!" & vbNewLine & "Favor verifique.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        ' String.Contains("") is True, so when istr_aux_search is empty, any "_old" or "_new"
        ' suffix is also removed here.
        If Table_Name.ToLower.Contains(istr_aux_search.ToLower) Then
            Table_Name = Table_Name.Replace("_old", "").Replace("_new", "")
        End If


        ' The generic sub-table search runs only when no side marker is set and the table is not
        ' the patrimony table.
        If Not Table_Name = CO_Table_Pat AndAlso istr_aux_search.Trim.Length = 0 Then
            Call Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, ""), "", CO_Navigate_Broad, "", "", Nothing)
        Else
            ' A marker containing both "old" and "new" runs both searches, the Old search first.
            If istr_aux_search.Length > 0 Then
                If istr_aux_search.ToLower.Contains("old") Then
                    Call Search_Eq_Transformer_Old(Id)
                End If
                If istr_aux_search.ToLower.Contains("new") Then
                    Call Search_Eq_Transformer_New(Id)
                End If
            ElseIf Table_Name = CO_Table_Pat Then
                ' The patrimony is picked with a criterion built from the movement point type,
                ' which is 0 when none is selected. Region detail is loaded only if this produced
                ' an id.
                Call Set_Pat_Id(Me, Nothing, True, Id, Get_Criterion_Id_Type_Patrimony_In_Type_Pnt_Moviment(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text) = True, Txt_Id_Tipo_Pnt_Movimento.Text, 0)))

                If IIf(IsNumeric(Txt_Id_Pat.Text) = True, Txt_Id_Pat.Text, 0) > 0 Then
                    Call Search_Patrimony_Region()
                End If
            End If
        End If
    End Sub
    Private Sub Search_Service_Order_Commercial(ByVal Sequencia_Os As Long, ByVal Protocolo As Double, ByVal Sub_Protocolo As Long)
        Dim ldte_data_ref_os_comercial As Date

        ' The flag is False during the load so the Txt_Parecer handler keeps line breaks, and it
        ' is set back to True right after.
        Ibln_control_search = False
        ldte_data_ref_os_comercial = Set_Dmv_Os_Comercial(Me, Sequencia_Os, Protocolo, Sub_Protocolo)
        Ibln_control_search = True

        ' A movement date before 1951 is treated as unset. Both pickers then take the order's
        ' reference date; otherwise the preset idte_moviment is used for both.
        If idte_moviment.Year < 1951 Then
            Dtp_Dt_Instalacao.Value = ldte_data_ref_os_comercial
            Dtp_Dt_Retirada.Value = ldte_data_ref_os_comercial
        Else
            Dtp_Dt_Instalacao.Value = idte_moviment
            Dtp_Dt_Retirada.Value = idte_moviment
        End If

        ' The dates must be set before this call, because Search_Patrimony uses the later of the
        ' two dates when no patrimony id exists yet.
        Search_Patrimony()

        Call Search_Report_Warehouse(False)
        Call Search_Requisition_Warehouse(False)

        ' A bad order status only produces a warning; the data already loaded stays on the form.
        If Not IsValid_Service_Ordem_Status_LinkCenter(Txt_Status_Os_Comercial.Text, Txt_Status_Sub_Os_Comercial.Text) Then
            MessageBox.Show(Message_Service_Orden_Not_Conclude, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If
    End Sub
    Private Sub Search_Patrimony()
        ' A read-only patrimony box is left as it is, but region detail is still refreshed below.
        If Not Txt_Id_Pat.ReadOnly Then
            If IIf(IsNumeric(Txt_Id_Pat.Text) = True, Txt_Id_Pat.Text, 0) > 0 Then
                Call Set_Pat_Period(Me, CDbl(Txt_Id_Pat.Text), True, False)
            Else
                ' With no patrimony id, the search uses the later of the installation and removal
                ' dates. Example: installation 10/03 and removal 05/03 gives 10/03.
                Call Set_Pat_Id(Me, IIf(Dtp_Dt_Instalacao.Value >= Dtp_Dt_Retirada.Value, Dtp_Dt_Instalacao.Value, Dtp_Dt_Retirada.Value), True, 0, Get_Criterion_Id_Type_Patrimony_In_Type_Pnt_Moviment(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text) = True, Txt_Id_Tipo_Pnt_Movimento.Text, 0)))
            End If
        End If

        Search_Patrimony_Region()
    End Sub
    ''' <summary>
    ''' The New side uses the installation date with "ODI", and the Old side uses the removal date
    ''' with "ODD". Each side runs only when both the patrimony id and that side's region id are
    ''' greater than 0.
    ''' </summary>
    Private Sub Search_Patrimony_Region()
        If IIf(IsNumeric(Txt_Id_Pat.Text) = True, Txt_Id_Pat.Text, 0) > 0 AndAlso IIf(IsNumeric(Txt_Id_Regiao_New.Text) = True, Txt_Id_Regiao_New.Text, 0) > 0 Then
            Call Set_Pat_Det_Movement(Me, CDbl(Txt_Id_Pat.Text), CLng(Txt_Id_Regiao_New.Text), Dtp_Dt_Instalacao.Value, "ODI", "New")
        End If

        If IIf(IsNumeric(Txt_Id_Pat.Text) = True, Txt_Id_Pat.Text, 0) > 0 AndAlso IIf(IsNumeric(Txt_Id_Regiao_Old.Text) = True, Txt_Id_Regiao_Old.Text, 0) > 0 Then
            Call Set_Pat_Det_Movement(Me, CDbl(Txt_Id_Pat.Text), CLng(Txt_Id_Regiao_Old.Text), Dtp_Dt_Retirada.Value, "ODD", "Old")
        End If
    End Sub
    Private Sub Search_Report_Warehouse(Optional Other_Report As Boolean = False)
        ' Loads the report header from the report id or the order sequence, using 0 for a
        ' non-numeric value in either field.
        Call Set_Dmv_Laudo_Almoxarifado(Me, IIf(IsNumeric(Txt_Id_Laudo_Almox.Text) = True, Txt_Id_Laudo_Almox.Text, 0), IIf(IsNumeric(Txt_Sequencia_Os.Text) = True, Txt_Sequencia_Os.Text, 0), Other_Report, "", "")

        ' The report id is read again after Set_Dmv_Laudo_Almoxarifado, so the detail grid uses
        ' the id the form holds once that call returns. The detail rows come from the warehouse
        ' database.
        If IIf(IsNumeric(Txt_Id_Laudo_Almox.Text) = True, Txt_Id_Laudo_Almox.Text, 0) > 0 Then
            Call Load_Sub_Tables_DataGridView(CO_Table_Report_Details_Warehouse, {Dwg_Laudo_Det_Almox}, Get_Criterion_Report_Details_Warehouse(CDbl(Txt_Id_Laudo_Almox.Text)), "", False, Nothing, Integracao.BD_Almox, False, -1, False)
        End If
    End Sub

#End Region


End Class
