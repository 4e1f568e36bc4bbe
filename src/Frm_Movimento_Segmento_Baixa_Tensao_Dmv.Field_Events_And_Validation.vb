' Event handlers and helper routines for the low-voltage segment movement form. They keep id boxes
' numeric, fill related fields and the Chk_Desativa box from table lookups, and build the
' narrative text in Txt_Parecer. They also write the length and weight differences from the
' validation grids into two analysis boxes, and check movement dates against a period. Most
' handlers do nothing unless ibln_control_search is True, so the form can load data into its
' fields without starting lookups. The two date handlers are the exception: they always run.
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main.Integracao

Partial Public Class Frm_Movimento_Segmento_Baixa_Tensao_Dmv
    Inherits System.Windows.Forms.Form

#Region "Rotina de Eventos dos Campos do Form"

    ''' <summary>
    ''' One handler serves every id box. For a box that is editable and enabled, it selects the
    ''' whole text and stores its current numeric value in idbl_ctrl_ids. Read-only or disabled
    ''' boxes are skipped.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id_Segmento_Baixa_Tensao_Old.GotFocus, Txt_Sequencia_Os.GotFocus, Txt_Id_Tipo_Motivo_Movimento.GotFocus, Txt_Id_Segmento_Baixa_Tensao_New.GotFocus, Txt_Id_Tipo_Pnt_Movimento.GotFocus, Txt_Id_Tipo_Pnt_Causas.GotFocus, Txt_Id_Pat.GotFocus, Txt_Id_Tipo_Pnt_Mov_Clas.GotFocus, Txt_Id_Saida_Almox.GotFocus, Txt_Id_Laudo_Almox.GotFocus
        If ibln_control_search Then
            With sender
                If Not .ReadOnly AndAlso .Enabled Then
                    .SelectAll()
                    'Definição do valor Id
                    idbl_ctrl_ids = IIf(IsNumeric(.Text), .Text, 0)
                End If
            End With
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id_Segmento_Baixa_Tensao_Old.KeyPress, Txt_Sequencia_Os.KeyPress, Txt_Id_Tipo_Motivo_Movimento.KeyPress, Txt_Id_Segmento_Baixa_Tensao_New.KeyPress, Txt_Id_Tipo_Pnt_Movimento.KeyPress, Txt_Id_Tipo_Pnt_Causas.KeyPress, Txt_Id_Pat.KeyPress, Txt_Id_Tipo_Pnt_Mov_Clas.KeyPress, Txt_Id_Saida_Almox.KeyPress, Txt_Id_Laudo_Almox.KeyPress
        ' Every keystroke typed into any of the id boxes listed above goes through Integer_Only.
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_Tipo_Pnt_Causas_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Pnt_Causas.TextChanged
        If ibln_control_search Then
            ' An empty or non-numeric text counts as 0 and skips the lookup. The id is put into
            ' the where clause only after it has passed IsNumeric.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                ' This handler can only turn Chk_Desativa on, never off. The Motivo handler shares
                ' the same box, so a cause or motive whose `desativa` is set leaves it checked. A
                ' missing row reads as False.
                If Not Chk_Desativa.Checked Then Chk_Desativa.Checked = Get_Value_Field_Table("`desativa`", CO_Table_Tipo_Pnt_Causas, "`id` = " & sender.Text, False, BD_Falcon, False, False)
            End If
        End If
    End Sub

    Private Sub Txt_Id_Tipo_Motivo_Movimento_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Motivo_Movimento.TextChanged
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                ' Same one-way rule as for the cause: once a motive has checked Chk_Desativa,
                ' later motives with `desativa` False leave it checked.
                If Not Chk_Desativa.Checked Then Chk_Desativa.Checked = Get_Value_Field_Table("`desativa`", CO_Table_Tipo_Motivo_Movimento, "`id` = " & sender.Text, False, BD_Falcon, False, False)
            End If
        End If
    End Sub

    Private Sub Txt_Sequencia_Os_LostFocus(sender As Object, e As EventArgs) Handles Txt_Sequencia_Os.LostFocus
        If ibln_control_search Then
            ' The order lookup runs when the box loses focus, and only for a positive number, e.g.
            ' "123" calls Search_Service_Order_Commercial(123, 0, 0).
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then Search_Service_Order_Commercial(IIf(IsNumeric(sender.Text), sender.Text, 0), 0, 0)
        End If
    End Sub

    Private Sub Txt_Id_Laudo_Almox_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Laudo_Almox.LostFocus
        If ibln_control_search Then
            With sender
                ' A read-only box skips the search, so leaving a locked field does not reload the
                ' report.
                If Not .ReadOnly AndAlso IIf(IsNumeric(.Text), .Text, 0) > 0 Then Search_Report_Warehouse(False)
            End With
        End If
    End Sub

    Private Sub Txt_Id_Saida_Almox_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Saida_Almox.LostFocus
        If ibln_control_search Then
            With sender
                ' Same rule as the report box: the requisition is searched only when the box is
                ' editable and holds a positive number.
                If Not .ReadOnly AndAlso IIf(IsNumeric(.Text), .Text, 0) > 0 Then Search_Requisition_Warehouse(False)
            End With
        End If
    End Sub

    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(sender As Object, e As EventArgs) Handles Dtp_Dt_Retirada.ValueChanged, Dtp_Dt_Instalacao.ValueChanged
        ' Sends a Right arrow key to the focused control, so typing moves on to the next part of
        ' the date (day, then month, then year).
        If ibln_control_search Then System.Windows.Forms.SendKeys.Send("{Right}")
    End Sub

    Private Sub Dtp_Dt_Retirada_TextChanged(sender As Object, e As EventArgs) Handles Dtp_Dt_Retirada.TextChanged
        ' A year before 1951 means the value was never set, e.g. the default Date with year 1. The
        ' first picker value then fills it, and later changes no longer overwrite it. This runs
        ' even when ibln_control_search is False.
        If idte_moviment.Year < 1951 Then idte_moviment = Dtp_Dt_Retirada.Value
        If idte_os_conclusion.Year < 1951 Then idte_os_conclusion = Dtp_Dt_Retirada.Value
    End Sub

    Private Sub Dtp_Dt_Instalacao_TextChanged(sender As Object, e As EventArgs) Handles Dtp_Dt_Instalacao.TextChanged
        ' Same first-value rule as the removal date, so whichever picker changes first sets both
        ' idte_moviment and idte_os_conclusion.
        If idte_moviment.Year < 1951 Then idte_moviment = Dtp_Dt_Instalacao.Value
        If idte_os_conclusion.Year < 1951 Then idte_os_conclusion = Dtp_Dt_Instalacao.Value
    End Sub

    Private Sub Txt_Parecer_TextChanged(sender As Object, e As EventArgs) Handles Txt_Parecer.TextChanged
        If ibln_control_search Then
            With sender
                ' Only CR+LF pairs are removed, so the box holds a single line. A lone CR or LF is
                ' left in place.
                .Text = .Text.ToString.Replace(vbCrLf, "")
            End With
        End If
    End Sub

#End Region

#Region "Rotina de Métodos do Form"

    ''' <summary>
    ''' Rebuilds Txt_Analise_Laudo from Dwg_Valida_Total_Retirar. Each row adds at most one message,
    ''' and a length difference wins over a weight difference. Example: comprimento 0 and kg 2.5
    ''' gives the kg message; comprimento 1 and kg 2.5 gives only the length message.
    ''' </summary>
    Private Sub Valid_Report()
        Txt_Analise_Laudo.Clear()
        With Dwg_Valida_Total_Retirar
            If .Rows.Count > 0 Then
                For Each Rows As DataGridViewRow In .Rows
                    With Rows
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

    Private Sub Valid_Out()

        ' Same check as Valid_Report, but it reads the install grid and writes to the requisition
        ' analysis box.
        Txt_Analise_Requisicao.Clear()

        With Dwg_Valida_Total_Instalar
            If .Rows.Count > 0 Then
                For Each Rows As DataGridViewRow In .Rows
                    With Rows
                        If .Cells("vl_comprimento_diferenca").Value <> 0 Then
                            Set_Valid_Out("O material " & .Cells("id_material").Value & " - " & .Cells("ds_material").Value & ", está com a diferença de " & .Cells("vl_comprimento_diferenca").Value & " no total do comprimento da requisição!")
                        ElseIf .Cells("vl_kg_diferenca").Value <> 0 Then
                            Set_Valid_Out("O material " & .Cells("id_material").Value & " - " & .Cells("ds_material").Value & ", está com a diferença de " & .Cells("vl_kg_diferenca").Value & " no total de quilos da requisição!")
                        End If
                    End With
                Next
            End If
        End With

    End Sub

    Private Sub Set_Valid_Report(ByVal Message As String)
        With Txt_Analise_Laudo
            ' Messages are joined with ";". The first one gets no separator, so two messages read
            ' " - A; - B".
            .Text &= IIf(.Text.Trim.Length > 0, ";", "") & " - " & Message
            .Refresh()
        End With
    End Sub

    Private Sub Set_Valid_Out(ByVal Message As String)
        With Txt_Analise_Requisicao
            ' Unlike the report box, requisition messages are separated by a line break.
            .Text &= IIf(.Text.Trim.Length > 0, vbCrLf, "") & " - " & Message
            .Refresh()
        End With
    End Sub

    ''' <summary>
    ''' Processa o preenchimento do campo de parecer do segmento de baixa tensão
    ''' </summary>
    Private Sub Set_Text_Report()
        ' This value selects the row in CO_Table_Tipo_Eq_Movimento whose description becomes the
        ' verb in the text. It stays 2 unless the rule below picks 3.
        Dim lng_id_tp_parecer As Double = 2
        Dim str_descricao_tp_movimento As String = String.Empty
        Dim Dte_dt_instalacao_segmento As Date

        ' The last installation date of the old segment is read from the view. If no row is found
        ' it is 1900-01-01, and an empty id becomes 0 through Val.
        Dte_dt_instalacao_segmento = Get_Value_Field_Table("`dt_instalacao`", CO_View_Segmento_Baixa_Tensao, "`id` = " & Val(Txt_Id_Segmento_Baixa_Tensao_Old.Text), "1900-01-01", BD_Falcon, False, False)

        ' The report text is built only when a motive id is set. Otherwise Txt_Parecer is left as
        ' it was.
        If IIf(IsNumeric(Txt_Id_Tipo_Motivo_Movimento.Text), Txt_Id_Tipo_Motivo_Movimento.Text, 0) > 0 Then

            ' Motive id 6, or a checked Chk_Desativa, selects description row 3. Any other motive
            ' selects row 2.
            If CDbl(Txt_Id_Tipo_Motivo_Movimento.Text) = 6 _
                OrElse Chk_Desativa.Checked Then
                lng_id_tp_parecer = 3
            Else
                lng_id_tp_parecer = 2
            End If
            str_descricao_tp_movimento = Get_Value_Field_Table("descricao", CO_Table_Tipo_Eq_Movimento, "`id` = " & lng_id_tp_parecer, "", BD_Falcon, False, False)

            ' All dates are formatted dd/MM/yyyy and the text holds no line breaks. Its removal
            ' date comes from Dtp_Dt_Retirada, not from idte_moviment.
            Txt_Parecer.Text = "O seg.baixa tensão com registro " & Numeric_Only(Txt_Id_Segmento_Baixa_Tensao_New.Text) & " / " & Txt_Sg_Segmento_Baixa_Tensao_New.Text.Trim & " - " &
            Txt_Ds_Segmento_Baixa_Tensao_New.Text.Trim & ", sendo a última movimentação de instalação em " & Format(Dte_dt_instalacao_segmento, "dd/MM/yyyy") & " no perímetro " & Txt_Ds_Regiao_Old.Text.ToLower() & ", vinculado ao código do almoxarifado da fase " &
            Txt_Id_Material_Almox_Fase_Old.Text & " - " & Txt_Ds_Material_Almox_Fase_Old.Text.Trim() &
                         IIf(IIf(IsNumeric(Txt_Id_Material_Almox_Neutro_Old.Text), Txt_Id_Material_Almox_Neutro_Old.Text, 0) > 0, " e o neutro " & Txt_Id_Material_Almox_Neutro_Old.Text & " - " & Txt_Ds_Material_Almox_Neutro_Old.Text, "") &
                         ", foi " & str_descricao_tp_movimento.ToLower() & " em " & Format(Dtp_Dt_Retirada.Value, "dd/MM/yyyy") & " pelo motivo ( " & Txt_Ds_Tipo_Motivo_Movimento.Text.ToLower() & " ). " &
                         "Realizado pela ordem de serviço de número " & Txt_Sequencia_Os.Text & ", com protocolo ( " & Txt_Id_Os_Comercial.Text & " - " & Txt_Id_Sub_Os_Comercial.Text & "), serviço solicitado " & Txt_Class_Comercial.Text & ". " &
                         "Registrado no patrimônio de referênccia (" & Txt_Ds_Pat.Text & ") com tipo ( " & Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text &
                         " ) na ordem " & Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text & " e sub-ordem " & Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text & "."
        End If

    End Sub

    ''' <summary>
    ''' Validação dos valores solicitados no data grid view
    ''' </summary>
    ''' <returns>string Historico da validação</returns>
    Private Function Valid_Fields_Required_DataGridView() As String
        ' Returns the message for the first missing field, checked in the order movement type,
        ' motive, cause. An empty string means all three hold non-zero numbers.
        Dim Str_Msg_Return As String = String.Empty

        If IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0) = 0 Then
            Str_Msg_Return = "Para adicionar o segmento, se faz necessário antes informar o tipo do movimento"

        ElseIf IIf(IsNumeric(Txt_Id_Tipo_Motivo_Movimento.Text), Txt_Id_Tipo_Motivo_Movimento.Text, 0) = 0 Then
            Str_Msg_Return = "Para adicionar o segmento, se faz necessário antes informar o tipo do motivo"

        ElseIf IIf(IsNumeric(Txt_Id_Tipo_Pnt_Causas.Text), Txt_Id_Tipo_Pnt_Causas.Text, 0) = 0 Then
            Str_Msg_Return = "Para adicionar o segmento, se faz necessário antes informar a causa"

        End If

        Return Str_Msg_Return
    End Function

    ''' <summary>
    ''' Validar periodo de movimentaçao de segmento de baixa tensao
    ''' </summary>
    ''' <returns>Boolean</returns>
    Private Function Valid_Patrimony() As Boolean
        ' Stays True when no row is checked, so grids with no segment rows pass.
        Dim Dte_dt_moviment As Date = Nothing
        Dim bln_necessity As Boolean = True

        'Leitura da area de movimentacao de segmento de baixa tensao - instalar
        With Dwg_Segmento_Baixa_Tensao_Instalar
            ' Only grids with more than one row are examined. Rows whose id_segmento_baixa_tensao
            ' is empty or not positive are ignored.
            If .Rows.Count > 1 Then
                For Each Rows As DataGridViewRow In .Rows
                    With Rows
                        If IIf(IsNumeric(.Cells("id_segmento_baixa_tensao").Value), .Cells("id_segmento_baixa_tensao").Value, 0) > 0 Then
                            ' A missing or invalid dt_movimento is checked as 01/01/1900.
                            Dte_dt_moviment = IIf(IsDate(.Cells("dt_movimento").Value), .Cells("dt_movimento").Value, "01/01/1900")
                            ' CDate raises an exception if either period box does not hold a date.
                            bln_necessity = IsValid_Dmv_Period_Date_Patrimony(Dte_dt_moviment, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text))

                            ' The first date outside the period stops the loop. The False result
                            ' then also skips the removal grid.
                            If Not bln_necessity Then Exit For
                        End If
                    End With
                Next
            End If
        End With

        'Leitura da area de movimentacao de segmento de baixa tensao - retirar para depois poder instalar/retirar no mesmo registro
        If bln_necessity Then
            With Dwg_Segmento_Baixa_Tensao_Retirar
                If .Rows.Count > 1 Then
                    For Each Rows As DataGridViewRow In .Rows
                        With Rows
                            If IIf(IsNumeric(.Cells("id_segmento_baixa_tensao").Value), .Cells("id_segmento_baixa_tensao").Value, 0) > 0 Then
                                Dte_dt_moviment = IIf(IsDate(.Cells("dt_movimento").Value), .Cells("dt_movimento").Value, "01/01/1900")
                                bln_necessity = IsValid_Dmv_Period_Date_Patrimony(Dte_dt_moviment, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text))

                                If Not bln_necessity Then Exit For
                            End If
                        End With
                    Next
                End If
            End With
        End If

        Return bln_necessity
    End Function

#End Region

End Class
