' Handles the field events, field rules and validation of the regulator-equipment movement form.
' Lookups start from field events, from Localizar_Os_Comercial or from Localizar_Sub_Tabelas. They
' fill fields from the database and from the laudo and requisition detail grids, then run
' Valida_Informacao. That method writes messages into two analysis boxes and ends by rebuilding
' the parecer text through Set_Text_Laudo. The shared flag ibln_control_search gates every handler
' here except the desativa click, so code that fills fields in bulk can clear it to stop those
' fills from starting new lookups.
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_Hand
Partial Public Class Frm_Movimento_Eq_Regulador_Dmv
    Inherits System.Windows.Forms.Form

#Region "Eventos dos Controles"

    ''' <summary>
    ''' Evento que ocorre quando o tipo/motivo de movimento está sendo alterado.
    ''' </summary>
    ''' <param name="sender">The <paramref name="sender"/> parameter.</param>
    ''' <param name="e">The <paramref name="e"/> parameter.</param>
    Private Sub Txt_Id_Tipo_Motivo_Movimento_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Motivo_Movimento.TextChanged
        ' Runs only while ibln_control_search is on, so text filled by a bulk load does not
        ' trigger a query. Non-numeric text counts as 0 and skips the lookup. The box takes the
        ' motive's desativa flag, which falls back to False when no row is found. Setting Checked
        ' in code raises CheckedChanged, not Click, so validation is not re-run here.
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                Chk_Desativa.Checked = Get_Value_Field_Table("`desativa`", CO_Table_Tipo_Motivo_Movimento, "`id` = " & sender.Text, False, Integracao.BD_Falcon, False, False)
            End If
        End If
    End Sub

    Private Sub Txt_Sequencia_Os_LostFocus(sender As Object, e As EventArgs) Handles Txt_Sequencia_Os.LostFocus
        If ibln_control_search Then
            ' Searches by service-order sequence alone, passing 0 for protocol and sub-protocol.
            ' For example, typing "abc" gives 0, so no search runs.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                Localizar_Os_Comercial(IIf(IsNumeric(sender.Text), sender.Text, 0), 0, 0)
            End If
        End If
    End Sub

    Private Sub Txt_Id_Laudo_Almox_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Laudo_Almox.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                ' False is passed straight through to Localizar_Laudo_Almoxarifado, the same
                ' argument Localizar_Os_Comercial uses.
                Localizar_Laudo_Almoxarifado(False)
            End If
        End If
    End Sub

    Private Sub Txt_Id_Saida_Almox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Saida_Almox.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                Localizar_Requisicao_Almoxarifado()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Evento que faz o cursor pular para o próximo controle quando a data é alterada.
    ''' </summary>
    ''' <param name="sender">The <paramref name="sender"/> parameter.</param>
    ''' <param name="e">The <paramref name="e"/> parameter.</param>
    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        Dtp_Dt_Instalacao.ValueChanged, _
        Dtp_Dt_Retirada.ValueChanged

        ' Sends a Right-arrow keystroke to whichever control has focus. The flag keeps bulk loads
        ' that clear it from sending the key.
        If ibln_control_search Then
            SendKeys.Send("{Right}")
        End If

    End Sub

    Private Sub Chk_Desativa_Click(sender As Object, e As EventArgs) Handles Chk_Desativa.Click
        ' Toggling desativa changes both the laudo check and the movement type chosen in
        ' Set_Text_Laudo, so validation and the parecer are rebuilt.
        Valida_Informacao()
    End Sub

    Private Sub Txt_Parecer_TextChanged(sender As Object, e As EventArgs) Handles Txt_Parecer.TextChanged
        If ibln_control_search Then
            ' Assigning the cleaned text raises TextChanged again, but that pass finds no line
            ' break left to remove.
            sender.Text = sender.Text.ToString.Replace(vbCrLf, "")
        End If
    End Sub
#End Region

#Region "Regras"

    ''' <summary>
    ''' Returns False only for a replace movement with no old regulator id; every other case returns
    ''' True. An unknown movement type changes no control.
    ''' </summary>
    Private Function Regras_Campos() As Boolean
        Regras_Campos = True

        Select Case istr_type_mov_eq
            Case Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Eq_Install
                ' An install has no equipment to remove, so the old-regulator fields are emptied
                ' and only the install date can be edited.
                Txt_Id_Eq_Regulador_Old.Clear()
                Txt_Ds_Eq_Regulador_Old.Clear()

                Dtp_Dt_Instalacao.Enabled = True
                Dtp_Dt_Retirada.Enabled = False
            Case Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Eq_Remove
                ' A removal keeps the new regulator fixed: its fields become read-only and its
                ' search and register buttons are disabled.
                Txt_Id_Eq_Regulador.ReadOnly = True
                Txt_Ds_Eq_Regulador.ReadOnly = True
                Btn_Localiza_Eq_Regulador.Enabled = False
                Btn_Cadastro_Eq_Regulador.Enabled = False

                Dtp_Dt_Instalacao.Enabled = False
                Dtp_Dt_Retirada.Enabled = True
            Case Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Eq_Replace
                If ilng_id_eq_regulador_old = 0 Then
                    Regras_Campos = False
                End If

                Dtp_Dt_Instalacao.Enabled = True
                Dtp_Dt_Retirada.Enabled = True
            Case Else
        End Select
    End Function

#End Region

#Region "Validação de informação"

    Private Sub Valida_Informacao()
        ' Non-numeric material ids become 0, and the checks below report 0 as a missing
        ' almoxarifado link.
        Dim Dbl_Id_Material_Laudo As Double = IIf(IsNumeric(Txt_Id_Material_Almox_Old.Text), Txt_Id_Material_Almox_Old.Text, 0)
        Dim Dbl_Id_Material_Requisicao As Double = IIf(IsNumeric(Txt_Id_Material_Almox_New.Text), Txt_Id_Material_Almox_New.Text, 0)

        ' The Set_Valid_* helpers append text, so both boxes are cleared first to keep messages
        ' from earlier runs out of the result.
        Txt_Analise_Requisicao.Clear()
        Txt_Analise_Laudo.Clear()

        ' Each side is checked only when its regulator id is filled in. For example, with old id
        ' 12 and new id empty, only the laudo is checked.
        If IIf(IsNumeric(Txt_Id_Eq_Regulador_Old.Text), Txt_Id_Eq_Regulador_Old.Text, 0) > 0 Then
            Valida_Material_Laudo(Dbl_Id_Material_Laudo)
        End If

        If IIf(IsNumeric(Txt_Id_Eq_Regulador.Text), Txt_Id_Eq_Regulador.Text, 0) > 0 Then
            Valida_Material_Saida(Dbl_Id_Material_Requisicao)
        End If

        ' The parecer is rebuilt on every validation, even when errors were found.
        Set_Text_Laudo()
    End Sub

    Private Sub Valida_Material_Laudo(ByVal Id_Material_Almox As Double)
        Dim bln_valid As Boolean = False

        ' The checks run in order and stop at the first missing piece: no laudo, then no material
        ' link. Only a present laudo and a non-zero material reach the grid checks.
        If IIf(IsNumeric(Txt_Id_Eq_Regulador_Old.Text), Txt_Id_Eq_Regulador_Old.Text, 0) > 0 Then
            If IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0) > 0 Then
                If Id_Material_Almox > 0 Then
                    bln_valid = IsValid_Material_Laudo(Id_Material_Almox)

                    If Not bln_valid Then
                        Set_Valid_Laudo("O código do material do equipamento regulador a retirar não existe no laudo.")
                    End If

                    ' Runs whether or not the material was found in the laudo. Its message goes to
                    ' the requisition box, not the laudo box.
                    If IsValid_Desativa_Material_Laudo(Id_Material_Almox) Then
                        If Not Chk_Desativa.Checked Then
                            Set_Valid_Requisicao("O material no laudo foi para desativação, você precisa marcar o campo desativa!")
                        End If
                    End If
                Else
                    Set_Valid_Laudo("Não existe relacionamento do equipamento regulador com o código do material no almoxarifado.")
                End If
            Else
                Set_Valid_Laudo("Não foi informado o laudo do almoxarifado.")
            End If
        End If
    End Sub

    Private Function IsValid_Desativa_Material_Laudo(ByVal Id_Material As Double) As Boolean
        IsValid_Desativa_Material_Laudo = False

        ' Needs one grid row that matches the origin material, has destino "desativação" and has
        ' almox_destino "ms", with case ignored. A row with the right material but another destino
        ' gives False.
        With Dwg_Laudo_Det_Almox
            If .Rows.Count > 0 Then
                For Each dr As DataGridViewRow In .Rows
                    If dr.Cells("id_material_origem").Value = Id_Material Then
                        If dr.Cells("destino").Value.ToString.ToLower = "desativação" Then
                            If dr.Cells("almox_destino").Value.ToString.ToLower = "ms" Then
                                IsValid_Desativa_Material_Laudo = True
                                Exit For
                            End If
                        End If
                    End If
                Next
            Else
                ' An empty laudo grid is no desativation. When there is no laudo detail,
                ' Valida_Material_Laudo therefore does not ask for the desativa box to be checked.
                IsValid_Desativa_Material_Laudo = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Mirrors Valida_Material_Laudo for the new regulator, reading the requisition id and grid. It
    ''' writes every message to the requisition box.
    ''' </summary>
    Private Sub Valida_Material_Saida(ByVal Id_Material_Almox As Double)
        Dim bln_valid As Boolean = False

        If IIf(IsNumeric(Txt_Id_Eq_Regulador.Text), Txt_Id_Eq_Regulador.Text, 0) > 0 Then
            If IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0) > 0 Then
                If Id_Material_Almox > 0 Then
                    bln_valid = IsValid_Material_Saida(Id_Material_Almox)

                    If Not bln_valid Then
                        Set_Valid_Requisicao("O código do material do equipamento regulador a instalar não existe na requisição.")
                    End If
                Else
                    Set_Valid_Requisicao("Não existe relacionamento do equipamento regulador com o código do material no almoxarifado.")
                End If
            Else
                Set_Valid_Requisicao("Não foi informado a requisição do almoxarifado.")
            End If
        End If
    End Sub

    Private Function IsValid_Material_Laudo(ByVal Id_Material As Double) As Boolean
        IsValid_Material_Laudo = False

        With Dwg_Laudo_Det_Almox
            If .Rows.Count > 0 Then
                For Each dr As DataGridViewRow In .Rows
                    If dr.Cells("id_material_origem").Value = Id_Material Then
                        IsValid_Material_Laudo = True
                        Exit For
                    End If
                Next
            Else
                ' With no laudo rows loaded, any material is accepted, so a laudo that has no
                ' detail does not raise the "not in laudo" message.
                IsValid_Material_Laudo = True
            End If
        End With
    End Function

    Private Function IsValid_Material_Saida(ByVal Id_Material As Double) As Boolean
        IsValid_Material_Saida = False

        With Dwg_Saida_Det_Almox
            If .Rows.Count > 0 Then
                For Each dr As DataGridViewRow In .Rows
                    ' The requisition grid matches on id_material, while the laudo grid matches on
                    ' id_material_origem.
                    If dr.Cells("id_material").Value = Id_Material Then
                        IsValid_Material_Saida = True
                        Exit For
                    End If
                Next
            Else
                ' An empty requisition grid accepts any material, as the laudo check does.
                IsValid_Material_Saida = True
            End If
        End With

    End Function

    Private Sub Set_Valid_Laudo(ByVal Message As String)

        With Txt_Analise_Laudo
            ' Messages are joined with ";". For example, "A" then "B" gives " - A; - B". Refresh
            ' repaints the box at once.
            .Text &= IIf(.Text.Trim.Length > 0, ";", "") & " - " & Message
            .Refresh()
        End With
    End Sub

    Private Sub Set_Valid_Requisicao(ByVal Message As String)
        With Txt_Analise_Requisicao
            ' Messages are joined with a line break instead, one per line.
            .Text &= IIf(Txt_Analise_Requisicao.Text.Trim.Length > 0, vbNewLine, "") & " - " & Message
            Txt_Analise_Requisicao.Refresh()
        End With
    End Sub

    Private Sub Set_Text_Laudo()
        ' Movement type 2 is the default. Type 3 is used when the motive id is 6 or desativa is
        ' checked. For example, motive 4 with desativa unchecked gives 2, and motive 4 with
        ' desativa checked gives 3.
        Dim Dbl_Id_Type_Mov As Double = 2
        Dim Str_Rule_Mov_Eq As String = String.Empty
        ' The old regulator's install date falls back to 1900-01-01 when no row is found, and that
        ' date then appears in the text.
        Dim date_install As Date = Get_Value_Field_Table("`dt_instalacao`", CO_View_Eq_Regulador, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Eq_Regulador_Old.Text), Txt_Id_Eq_Regulador_Old.Text, 0)), "1900-01-01", Integracao.BD_Falcon, False, False)

        ' With no numeric motive id, the parecer is left as it was.
        If IIf(IsNumeric(Txt_Id_Tipo_Motivo_Movimento.Text), Txt_Id_Tipo_Motivo_Movimento.Text, 0) > 0 Then
            If Txt_Id_Tipo_Motivo_Movimento.Text = 6 OrElse Chk_Desativa.Checked Then
                Dbl_Id_Type_Mov = 3
            Else
                Dbl_Id_Type_Mov = 2
            End If
            ' The type's description, lower-cased, fills the "foi ..." part of the sentence, and
            ' the removal date follows it.
            Str_Rule_Mov_Eq = Get_Value_Field_Table("descricao", CO_Table_Tipo_Eq_Movimento, "`id` = " & Dbl_Id_Type_Mov, "", Integracao.BD_Falcon, False, False)

            Txt_Parecer.Text = "O equipamento regulador com o número de série " & Numeric_Only(Txt_Nr_Serie_Old.Text) & _
                               " ( " & Txt_Ds_Eq_Regulador_Old.Text.Trim & " ), sendo a última movimentação de instalação em " & Format(date_install, "dd/MM/yyyy") & _
                               " no perímetro " & Txt_Ds_Regiao_Old.Text.ToLower & _
                               ", vinculado ao código do almoxarifado " & Txt_Id_Material_Almox_Old.Text & _
                               " ( " & Txt_Ds_Material_Almox_Old.Text.Trim & " ), foi " & Str_Rule_Mov_Eq.ToLower & _
                               " em " & Format(Dtp_Dt_Retirada.Value, "dd/MM/yyyy") & _
                               " pelo motivo ( " & Txt_Ds_Tipo_Motivo_Movimento.Text.ToLower & " ). Realizado pela ordem de serviço de número " & Txt_Sequencia_Os.Text & _
                               ", com protocolo ( " & Txt_Id_Os_Comercial.Text & " - " & Txt_Id_Sub_Os_Comercial.Text & _
                               "), serviço solicitado " & Txt_Class_Comercial.Text & _
                               ". Registrado no patrimônio de referênccia (" & Txt_Ds_Pat.Text & ") com tipo ( " & _
                               Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text & " ) na ordem " & _
                               Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text & " e sub-ordem " & Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text & _
                               "."
        End If
    End Sub

#End Region

#Region "Procedimentos de Buscas"

    Private Sub Localizar()
        ' The old side is filled only when ilng_id_eq_regulador_old is set. When the regulator
        ' view has no region, the region is taken from the regulator unit, if one is entered.
        If ilng_id_eq_regulador_old > 0 Then
            Txt_Id_Eq_Regulador_Old.Text = Me.ilng_id_eq_regulador_old
            Txt_Ds_Eq_Regulador_Old.Text = Get_Value_Field_Table("`descricao`", CO_Table_Eq_Regulador, "`id` = " & ilng_id_eq_regulador_old, "", Integracao.BD_Falcon, False, False)
            Txt_Nr_Serie_Old.Text = Get_Value_Field_Table("`nf_serie`", CO_View_Eq_Regulador, "`id` = " & ilng_id_eq_regulador_old, "", Integracao.BD_Falcon, False, False)
            Txt_Id_Regiao_Old.Text = Get_Value_Field_Table("`id_regiao`", CO_View_Eq_Regulador, "`id` = " & ilng_id_eq_regulador_old, 0, Integracao.BD_Falcon, False, False)

            If IIf(IsNumeric(Txt_Id_Regiao_Old.Text), Txt_Id_Regiao_Old.Text, 0) = 0 Then
                If IIf(IsNumeric(Txt_Id_Un_Regulador.Text), Txt_Id_Un_Regulador.Text, 0) > 0 Then
                    Txt_Id_Regiao_Old.Text = Get_Value_Field_Table("`id_regiao`", CO_View_Un_Regulador, "`id` = " & CDbl(Txt_Id_Un_Regulador.Text), 0, Integracao.BD_Falcon, False, False)
                End If
            End If

            ' The region text must convert with CLng here, so the lookups above leave it as a
            ' number, defaulting to 0.
            Txt_Sg_Regiao_Old.Text = Get_Value_Field_Table("`sigla`", CO_Table_Regiao, "`id` = " & CLng(Txt_Id_Regiao_Old.Text), "", Integracao.BD_Falcon, False, False)
            Txt_Ds_Regiao_Old.Text = Get_Value_Field_Table("`descricao`", CO_Table_Regiao, "`id` = " & CLng(Txt_Id_Regiao_Old.Text), "", Integracao.BD_Falcon, False, False)
        End If

        If ilng_id_eq_regulador_new > 0 Then
            Txt_Id_Eq_Regulador.Text = ilng_id_eq_regulador_new
            Txt_Ds_Eq_Regulador.Text = Get_Value_Field_Table("`descricao`", CO_Table_Eq_Regulador, "`id` = " & ilng_id_eq_regulador_new, "", Integracao.BD_Falcon, False, False)
            Txt_Nr_Serie_New.Text = Get_Value_Field_Table("`nf_serie`", CO_View_Eq_Regulador, "`id` = " & ilng_id_eq_regulador_new, "", Integracao.BD_Falcon, False, False)
            Txt_Id_Regiao.Text = Get_Value_Field_Table("`id_regiao`", CO_View_Eq_Regulador, "`id` = " & ilng_id_eq_regulador_new, 0, Integracao.BD_Falcon, False, False)
        End If

        ' Unlike the old side, the region fallback and lookups below run even when no new
        ' regulator id was given.
        If IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0) = 0 Then
            If IIf(IsNumeric(Txt_Id_Un_Regulador.Text), Txt_Id_Un_Regulador.Text, 0) > 0 Then
                Txt_Id_Regiao.Text = Get_Value_Field_Table("`id_regiao`", CO_View_Un_Regulador, "`id` = " & CDbl(Txt_Id_Un_Regulador.Text), 0, Integracao.BD_Falcon, False, False)
            End If
        End If

        Txt_Sg_Regiao.Text = Get_Value_Field_Table("`sigla`", CO_Table_Regiao, "`id` = " & CLng(Txt_Id_Regiao.Text), "", Integracao.BD_Falcon, False, False)
        Txt_Ds_Regiao.Text = Get_Value_Field_Table("`descricao`", CO_Table_Regiao, "`id` = " & CLng(Txt_Id_Regiao.Text), "", Integracao.BD_Falcon, False, False)

        ' Runs after both sides and their regions are filled.
        Localizar_Dados_Eq_Regulador()
    End Sub

    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        ' Collects the form's controls bound to the table, with backticks removed from the name.
        ' Search_Sub_Table_Default then fills them for the given id.
        Dim arr_Ctrls() As Control = Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, "")
        Search_Sub_Table_Default(Id, Table_Name, arr_Ctrls, "", CO_Navigate_Broad, "", "", Nothing)

        '// A typed period also brings its dates and its ODI/ODD orders, as the service order path does.
        If Table_Name.Replace("`", "") = CO_Table_Pat AndAlso Id > 0 Then
            Set_Pat_Period(Me, Id, True, False)
            ' ODI uses the new region and the install date, and ODD uses the old region and the
            ' removal date. Each runs only when its region is above 0.
            If CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)) > 0 Then Set_Pat_Det_Movement(Me, Id, CLng(Txt_Id_Regiao.Text), Dtp_Dt_Instalacao.Value, "ODI", "Old")
            If CDbl(IIf(IsNumeric(Txt_Id_Regiao_Old.Text), Txt_Id_Regiao_Old.Text, 0)) > 0 Then Set_Pat_Det_Movement(Me, Id, CLng(Txt_Id_Regiao_Old.Text), Dtp_Dt_Retirada.Value, "ODD", "Old")
        End If

        ' The name is compared after trimming, lower-casing and removing backticks, so "`Eq`" and
        ' "eq" both match.
        If Table_Name.Trim.ToLower.Replace("`", "") = CO_Table_Eq_Regulador.Trim.ToLower.Replace("`", "") Then
            Localizar_Dados_Eq_Regulador()

            ' Validation needs a laudo or a requisition, because it reads their grids.
            If IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0) > 0 OrElse IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0) > 0 Then
                Valida_Informacao()
            End If

        End If

        Set_Text_Laudo()
    End Sub

    Private Sub Localizar_Os_Comercial(ByVal Sequencia_Os As Long, ByVal Protocolo As Double, ByVal Sub_Protocolo As Long)
        ' The flag is cleared while Set_Dmv_Os_Comercial fills fields, so their events start no
        ' nested lookups. It is set again before the dates are assigned.
        ibln_control_search = False
        Dim date_rule As Date = Set_Dmv_Os_Comercial(Me, Sequencia_Os, Protocolo, Sub_Protocolo)
        ibln_control_search = True

        ' Install and removal dates both take the date returned for the service order.
        Dtp_Dt_Instalacao.Value = date_rule
        Dtp_Dt_Retirada.Value = date_rule

        ' The laudo and requisition must be loaded before the check below, because
        ' Valida_Informacao reads their grids and id boxes.
        Localizar_Patrimonio()
        Localizar_Laudo_Almoxarifado(False)
        Localizar_Requisicao_Almoxarifado()

        If IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0) > 0 OrElse IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0) > 0 Then
            Valida_Informacao()
        End If
    End Sub


#End Region

End Class
