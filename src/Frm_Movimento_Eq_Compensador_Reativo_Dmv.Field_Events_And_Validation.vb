' Handles the field events and validation of the reactive compensator equipment movement form.
' Most handlers act only while ibln_control_search is True. Id fields accept only digits, open
' their search button on F3 and run a lookup when they lose focus. Regras_Campos enables fields
' for the movement type in istr_type_mov_eq. Valida_Informacao checks the removed equipment's
' material against the laudo grid and the installed equipment's material against the requisition
' grid, then Set_Text_Laudo rebuilds the parecer text. Localizar loads the old and new equipment
' fields from their ids and then calls Localizar_Dados_Eq_Compensador_Reativo.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Tabelas
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_Main.Integracao

Partial Public Class Frm_Movimento_Eq_Compensador_Reativo_Dmv
    Inherits System.Windows.Forms.Form

#Region "Métodos"

#Region "Ação dos Objetos"

    ''' <summary>
    ''' Pesquisar nas tabelas auxiliares
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id_Eq_Compensador_Reativo.KeyDown, Txt_Id_Pat.KeyDown, Txt_Id_Tipo_Motivo_Movimento.KeyDown
        ' Stays Nothing when no matching control is found, and is passed on as the sender anyway.
        Dim Button_Pesq As Button = Nothing

        ' F3 starts the lookup for the focused id field, and the key is suppressed so it never
        ' reaches the text.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True       'Não deixar que o textbox receba o caracter da tecla pressionada

            ' The search button's name comes from the textbox name, with the CO_TextBox_Id part
            ' replaced by CO_Button_Search. Nested containers are searched too, and if several
            ' controls match, the last one wins. CallByName then calls the form method named by
            ' CO_Method_Button_Search_Sub_Tables at run time, with the found button as sender and
            ' the key event args.
            For Each Obj0 As Button In Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)

                If TypeOf Obj0 Is Button Then
                    Button_Pesq = Obj0
                End If
            Next
            'Executa o botão de pesquisa do textbox Id
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Button_Pesq, e)
        End If
    End Sub

    ''' <summary>
    ''' Seleciona os caracteres digitados no textbox Id
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id_Eq_Compensador_Reativo.GotFocus, Txt_Id_Pat.GotFocus, Txt_Id_Laudo_Almox.GotFocus, Txt_Id_Saida_Almox.GotFocus, Txt_Sequencia_Os.GotFocus, Txt_Id_Tipo_Motivo_Movimento.GotFocus

        ' When an id field gets focus, its text is selected so the next typed value replaces it.
        ' The id it held is also stored in idbl_Ctrl_Ids, or 0 when the text is not numeric.
        If ibln_control_search Then
            sender.SelectAll()

            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

#Region "MaskedTextBox"

    ''' <summary>
    ''' All six id fields share this handler. Filtering of the typed character is left to
    ''' Integer_Only.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id_Eq_Compensador_Reativo.KeyPress, Txt_Id_Pat.KeyPress, Txt_Id_Tipo_Motivo_Movimento.KeyPress, Txt_Sequencia_Os.KeyPress, Txt_Id_Laudo_Almox.KeyPress, Txt_Id_Saida_Almox.KeyPress

        'Somente números
        Integer_Only(e.KeyChar)
    End Sub

    ''' <summary>
    ''' Each change to a positive motive id reads that motive's `desativa` flag and copies it into
    ''' Chk_Desativa, so picking a motive presets the deactivation box. Text that is empty or not
    ''' numeric is treated as 0 and skips the query.
    ''' </summary>
    Private Sub Txt_Id_Tipo_Motivo_Movimento_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Motivo_Movimento.TextChanged
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                Chk_Desativa.Checked = Get_Value_Field_Table("`desativa`", CO_Table_Tipo_Motivo_Movimento, "`id` = " & sender.Text, False, BD_Falcon, False, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaving the service order sequence with a positive number calls Localizar_Os_Comercial with
    ''' it, passing zero for the other two arguments.
    ''' </summary>
    Private Sub Txt_Sequencia_Os_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Sequencia_Os.LostFocus
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                Localizar_Os_Comercial(CLng(IIf(IsNumeric(sender.Text), sender.Text, 0)), 0, 0)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Leaving a positive laudo id reloads that laudo through Localizar_Laudo_Almoxarifado, with
    ''' False as its argument.
    ''' </summary>
    Private Sub Txt_Id_Laudo_Almox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id_Laudo_Almox.LostFocus
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                Localizar_Laudo_Almoxarifado(False)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Leaving a positive requisition id reloads it through Localizar_Requisicao_Almoxarifado.
    ''' </summary>
    Private Sub Txt_Id_Saida_Almox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id_Saida_Almox.LostFocus
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                Localizar_Requisicao_Almoxarifado()
            End If
        End If
    End Sub

#End Region


#Region "DateTimePicker"

    ''' <summary>
    ''' After a date changes, a Right arrow keystroke is sent to the focused control, so the picker
    ''' moves on to its next date part by itself.
    ''' </summary>
    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dtp_Dt_Instalacao.ValueChanged, Dtp_Dt_Retirada.ValueChanged
        If ibln_control_search Then
            SendKeys.Send("{Right}")
        End If
    End Sub

#End Region

#Region "CheckBox"

    ''' <summary>
    ''' A click on the deactivation box reruns the whole validation. The laudo deactivation warning
    ''' and the status word in the parecer both depend on this box.
    ''' </summary>
    Private Sub Chk_Desativa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_Desativa.Click
        Valida_Informacao()
    End Sub

#End Region

#Region "Barra de Observação"

    ''' <summary>
    ''' Strips CR+LF pairs so the parecer stays on a single line. Setting Text raises this event
    ''' again, but the second pass finds nothing left to remove.
    ''' </summary>
    Private Sub Txt_Parecer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Parecer.TextChanged
        If ibln_control_search Then
            sender.Text = sender.Text.ToString.Replace(vbCrLf, "")
        End If
    End Sub

#End Region

#End Region
    ''' <summary>
    ''' Sets which fields are editable for the current movement type. It returns False only for a
    ''' replacement that has no old equipment id. Any other type value changes nothing and returns
    ''' True.
    ''' </summary>
    Private Function Regras_Campos() As Boolean
        Dim blnOk As Boolean = True

        Select Case istr_type_mov_eq
            ' An installation has no removed equipment, so the old-equipment fields are cleared
            ' and only the installation date can be edited.
            Case CO_Rule_Mov_Eq_Install
                '----------------------------------------------------------------------
                'Objetivo:  Altera os campos na instalação
                '----------------------------------------------------------------------
                Txt_Id_Eq_Compensador_Reativo_Old.Clear()
                Txt_Ds_Eq_Compensador_Reativo_Old.Clear()

                Dtp_Dt_Instalacao.Enabled = True
                Dtp_Dt_Retirada.Enabled = False
            Case CO_Rule_Mov_Eq_Remove
                '----------------------------------------------------------------------
                'Objetivo:  Altera os campos na retirada
                '----------------------------------------------------------------------
                Txt_Id_Eq_Compensador_Reativo.ReadOnly = True
                Txt_Ds_Eq_Compensador_Reativo.ReadOnly = True
                Btn_Localiza_Eq_Compensador_Reativo.Enabled = False
                Btn_Cadastro_Eq_Compensador_Reativo.Enabled = False

                Dtp_Dt_Instalacao.Enabled = False
                Dtp_Dt_Retirada.Enabled = True
            Case CO_Rule_Mov_Eq_Replace
                '----------------------------------------------------------------------
                'Objetivo:  Altera os campos na troca
                '----------------------------------------------------------------------
                If ilng_id_eq_compensador_reativo_old = Nothing Then
                    blnOk = False
                End If

                Dtp_Dt_Instalacao.Enabled = True
                Dtp_Dt_Retirada.Enabled = True
        End Select

        Return blnOk
    End Function
    Private Sub Valida_Informacao()

        ' Material codes that are empty or not numeric become 0, which the checks below report as
        ' "no relationship".
        Dim dbl_Id_Material_Almox_Old As Double = CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_Old.Text), Txt_Id_Material_Almox_Old.Text, 0))
        Dim dbl_Id_Material_Almox_New As Double = CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_New.Text), Txt_Id_Material_Almox_New.Text, 0))
        '----------------------------------------------------------------------
        'Objetivo: Verifica se o código existe no arquivo Laudo do Almoxarifado
        '----------------------------------------------------------------------

        Txt_Analise_Requisicao.Clear()
        ' Both analysis boxes are cleared first, because Set_Valid_Laudo and Set_Valid_Requisicao
        ' only append. The old equipment is checked against the laudo and the new one against the
        ' requisition. The parecer is rebuilt even when both checks are skipped.
        Txt_Analise_Laudo.Clear()

        If CDbl(IIf(IsNumeric(Txt_Id_Eq_Compensador_Reativo_Old.Text), Txt_Id_Eq_Compensador_Reativo_Old.Text, 0)) > 0 Then
            Valida_Material_Laudo(dbl_Id_Material_Almox_Old)
        End If

        If CDbl(IIf(IsNumeric(Txt_Id_Eq_Compensador_Reativo.Text), Txt_Id_Eq_Compensador_Reativo.Text, 0)) > 0 Then
            Valida_Material_Saida(dbl_Id_Material_Almox_New)
        End If

        Set_Text_Laudo()
    End Sub
    ''' <summary>
    ''' Runs only when an old equipment id is present, and checks in this order: laudo id, then
    ''' material code, then presence in the laudo grid. For example, with old equipment 15 and an
    ''' empty laudo id, only "Não foi informado o laudo do almoxarifado." is added.
    ''' </summary>
    Private Sub Valida_Material_Laudo(Id_Material_Almox As Double)
        Dim blnOk As Boolean = False

        If CDbl(IIf(IsNumeric(Txt_Id_Eq_Compensador_Reativo_Old.Text), Txt_Id_Eq_Compensador_Reativo_Old.Text, 0)) > 0 Then
            If CDbl(IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)) > 0 Then
                If Id_Material_Almox > 0 Then
                    blnOk = IsValid_Material_Laudo(Id_Material_Almox)

                    If blnOk = False Then
                        Set_Valid_Laudo("O código do material do equipamento compensador reativo a retirar não existe no laudo.")
                    End If

                    ' This runs even when the material was not found. Its warning goes to the
                    ' requisition box and appears only while Chk_Desativa is unchecked.
                    If IsValid_Desativa_Material_Laudo(Id_Material_Almox) Then
                        If Chk_Desativa.Checked = False Then
                            Set_Valid_Requisicao("O material no laudo foi para desativação, você precisa marcar o campo desativa!")

                        End If
                    End If
                Else
                    Set_Valid_Laudo("Não existe relacionamento do equipamento compensador reativo com o código do material no almoxarifado.")
                End If
            Else
                Set_Valid_Laudo("Não foi informado o laudo do almoxarifado.")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Returns True at the first laudo row whose id_material_origem equals the material and whose
    ''' destino and almox_destino, lowercased, are "desativação" and "ms". An empty grid gives
    ''' False.
    ''' </summary>
    Private Function IsValid_Desativa_Material_Laudo(Id_Material As Double) As Boolean
        Dim bln_Ok As Boolean = False
        '----------------------------------------------------------------------
        'Objetivo: Verifica se o material retornou do campo e se foi para laudo de desativação
        '----------------------------------------------------------------------
        With Dwg_Laudo_Det_Almox

            If .Rows.Count > 0 Then
                For Each Row_Laudo As DataGridViewRow In .Rows
                    If Row_Laudo.Cells.Item("id_material_origem").Value = Id_Material Then
                        If Row_Laudo.Cells.Item("destino").Value.ToString.ToLower = "desativação" Then
                            If Row_Laudo.Cells.Item("almox_destino").Value.ToString.ToLower = "ms" Then
                                bln_Ok = True
                                Exit For
                            End If
                        End If
                    End If
                Next
            Else
                bln_Ok = False
            End If
        End With
        Return bln_Ok
    End Function
    ''' <summary>
    ''' Mirrors Valida_Material_Laudo for the new equipment, in the same order: requisition id, then
    ''' material code, then presence in the requisition grid. All messages go to the requisition
    ''' box.
    ''' </summary>
    Private Sub Valida_Material_Saida(Id_Material_Almox As Double)
        Dim blnOk As Boolean = False
        '----------------------------------------------------------------------
        'Objetivo: Verifica se o código existe na requisição do Almoxarifado
        '----------------------------------------------------------------------
        If CDbl(IIf(IsNumeric(Txt_Id_Eq_Compensador_Reativo.Text), Txt_Id_Eq_Compensador_Reativo.Text, 0)) > 0 Then
            If CDbl(IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)) > 0 Then
                If Id_Material_Almox > 0 Then
                    blnOk = IsValid_Material_Saida(Id_Material_Almox)

                    If blnOk = False Then
                        Set_Valid_Requisicao("O código do material do equipamento compensador reativo a instalar não existe na requisição.")
                    End If
                Else
                    Set_Valid_Requisicao("Não existe relacionamento do equipamento compensador reativo com o código do material no almoxarifado.")
                End If
            Else
                Set_Valid_Requisicao("Não foi informado a requisição do almoxarifado.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' An empty laudo grid counts as valid, so a laudo with no loaded detail rows gives no "not in
    ''' laudo" message. Otherwise the material must match some row's id_material_origem.
    ''' </summary>
    Private Function IsValid_Material_Laudo(Id_Material As Double) As Boolean
        '----------------------------------------------------------------------
        'Objetivo: Verifica se o material existe no grid do laudo
        '----------------------------------------------------------------------
        Dim bln_Ok As Boolean = False

        With Dwg_Laudo_Det_Almox

            If .Rows.Count > 0 Then
                For Each row_Laudo As DataGridViewRow In .Rows
                    If row_Laudo.Cells.Item("id_material_origem").Value = Id_Material Then
                        bln_Ok = True
                        Exit For
                    End If
                Next
            Else
                bln_Ok = True
            End If
        End With

        Return bln_Ok
    End Function
    ''' <summary>
    ''' Same rule as IsValid_Material_Laudo, but against the requisition grid's id_material column.
    ''' An empty grid also counts as valid.
    ''' </summary>
    Private Function IsValid_Material_Saida(Id_Material As Double) As Boolean
        Dim bln_Ok As Boolean = False
        '----------------------------------------------------------------------
        'Objetivo: Verifica se o material existe no grid da requisição
        '----------------------------------------------------------------------

        With Dwg_Saida_Det_Almox

            If .Rows.Count > 0 Then
                For Each Row_Saida As DataGridViewRow In .Rows
                    If Row_Saida.Cells.Item("id_material").Value = Id_Material Then
                        bln_Ok = True
                        Exit For
                    End If
                Next
            Else
                bln_Ok = True
            End If
        End With

        Return bln_Ok
    End Function
    Private Sub Set_Valid_Laudo(Message As String)
        '----------------------------------------------------------------------
        'Objetivo: Coloca a mensagem de analise no laudo do Almoxarifado
        '----------------------------------------------------------------------
        With Txt_Analise_Laudo
            ' Messages are joined with ";". The first message gives " - A" and a second gives " -
            ' A; - B".
            .Text &= IIf(.Text.Trim.Length > 0, ";", "") & " - " & Message
            .Refresh()
        End With
    End Sub
    Private Sub Set_Valid_Requisicao(Message As String)
        '----------------------------------------------------------------------
        'Objetivo: Coloca a mensagem de analise na requisição do Almoxarifado
        '----------------------------------------------------------------------
        With Txt_Analise_Requisicao
            ' Unlike the laudo box, each requisition message starts on a new line.
            .Text &= IIf(Txt_Analise_Requisicao.Text.Trim.Length > 0, vbNewLine, "") & " - " & Message
        End With

        Txt_Analise_Requisicao.Refresh()
    End Sub
    ''' <summary>
    ''' The removed equipment's last installation date comes from the view, defaulting to 1900-01-01
    ''' when no row matches. Val turns an empty old id into 0.
    ''' </summary>
    Private Sub Set_Text_Laudo()
        Dim dbl_Id_Type_Mov_Eq As Double = 2
        Dim str_Status As String = String.Empty
        Dim dt_Dt_Instalacao_Old As Date = Get_Value_Field_Table("`dt_instalacao`", CO_View_Eq_Compensador_Reativo, "`id` = " & Val(Txt_Id_Eq_Compensador_Reativo_Old.Text), "1900-01-01", BD_Falcon, False, False)

        ' The parecer is written only when a positive motive id is set. Motive 6 or a checked
        ' Desativa selects movement type 3, and anything else selects 2. For example, motive 4
        ' with Desativa unchecked uses type 2. That type's descricao, lowercased, becomes the
        ' status word of the sentence.
        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Motivo_Movimento.Text), Txt_Id_Tipo_Motivo_Movimento.Text, 0)) > 0 Then
            If CDbl(Txt_Id_Tipo_Motivo_Movimento.Text) = 6 OrElse Chk_Desativa.Checked = True Then
                dbl_Id_Type_Mov_Eq = 3
            Else
                dbl_Id_Type_Mov_Eq = 2
            End If

            str_Status = Get_Value_Field_Table("descricao", CO_Table_Tipo_Eq_Movimento, "`id` = " & dbl_Id_Type_Mov_Eq, "", BD_Falcon, False, False)

            ' The sentence uses the removal date, not the installation date. Only the digits of
            ' the old serial number are kept, through Numeric_Only.
            Txt_Parecer.Text = "O equipamento compensador reativo com o número de série " & Numeric_Only(Txt_Nr_Serie_Old.Text) & _
                                                      " ( " & Txt_Ds_Eq_Compensador_Reativo_Old.Text.Trim & " )" & _
                                                      ", sendo a última movimentação de instalação em " & Format(dt_Dt_Instalacao_Old, "dd/MM/yyyy") & _
                                                      " no perímetro " & Txt_Ds_Regiao_Old.Text.ToLower & _
                                                      ", vinculado ao código do almoxarifado " & Txt_Id_Material_Almox_Old.Text & _
                                                      " ( " & Txt_Ds_Material_Almox_Old.Text.Trim & " )" & _
                                                      ", foi " & str_Status.ToLower & _
                                                      " em " & Format(Dtp_Dt_Retirada.Value, "dd/MM/yyyy") & _
                                                      " pelo motivo ( " & Txt_Ds_Tipo_Motivo_Movimento.Text.ToLower & " )" & _
                                                      ". Realizado pela ordem de serviço de número " & Txt_Sequencia_Os.Text & _
                                                      ", com protocolo ( " & Txt_Id_Os_Comercial.Text & " - " & Txt_Id_Sub_Os_Comercial.Text & "), serviço solicitado " & _
                                                      Txt_Class_Comercial.Text & _
                                                      ". Registrado no patrimônio de referênccia (" & Txt_Ds_Pat.Text & ")" & _
                                                      " com tipo ( " & Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text & " )" & _
                                                      " na ordem " & Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text & _
                                                      " e sub-ordem " & Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text & "."

        End If
    End Sub
    ''' <summary>
    ''' Fills the old and new equipment sections from ilng_id_eq_compensador_reativo_old and
    ''' ilng_id_eq_compensador_reativo_new, each only when positive. Description, serial and region
    ''' come from the table and view for that id.
    ''' </summary>
    Private Sub Localizar()
        If ilng_id_eq_compensador_reativo_old > 0 Then
            'Instalação de número 01
            Txt_Id_Eq_Compensador_Reativo_Old.Text = ilng_id_eq_compensador_reativo_old
            Txt_Ds_Eq_Compensador_Reativo_Old.Text = Get_Value_Field_Table("`descricao`", CO_Table_Eq_Compensador_Reativo, "`id` = " & ilng_id_eq_compensador_reativo_old, "", BD_Falcon, False, False)
            Txt_Nr_Serie_Old.Text = Get_Value_Field_Table("`nf_serie`", CO_View_Eq_Compensador_Reativo, "`id` = " & ilng_id_eq_compensador_reativo_old, "", BD_Falcon, False, False)
            Txt_Id_Regiao_Old.Text = Get_Value_Field_Table("`id_regiao`", CO_View_Eq_Compensador_Reativo, "`id` = " & ilng_id_eq_compensador_reativo_old, 0, BD_Falcon, False, False)

            ' When the equipment has no region, the region of the unit in
            ' Txt_Id_Un_Compensador_Reativo is used, if that unit id is positive.
            If CDbl(IIf(IsNumeric(Txt_Id_Regiao_Old.Text), Txt_Id_Regiao_Old.Text, 0)) = 0 Then
                If CDbl(IIf(IsNumeric(Txt_Id_Un_Compensador_Reativo.Text), Txt_Id_Un_Compensador_Reativo.Text, 0)) > 0 Then
                    Txt_Id_Regiao_Old.Text = Get_Value_Field_Table("`id_regiao`", CO_View_Un_Compensador_Reativo, "`id` = " & CDbl(Txt_Id_Un_Compensador_Reativo.Text), 0, BD_Falcon, False, False)
                End If
            End If
            Txt_Sg_Regiao_Old.Text = Get_Value_Field_Table("`sigla`", CO_Table_Regiao, "`id` = " & CLng(Txt_Id_Regiao_Old.Text), "", BD_Falcon, False, False)
            Txt_Ds_Regiao_Old.Text = Get_Value_Field_Table("`descricao`", CO_Table_Regiao, "`id` = " & CLng(Txt_Id_Regiao_Old.Text), "", BD_Falcon, False, False)
        End If

        If ilng_id_eq_compensador_reativo_new > 0 Then
            'Instalação de número 02
            Txt_Id_Eq_Compensador_Reativo.Text = ilng_id_eq_compensador_reativo_new
            Txt_Ds_Eq_Compensador_Reativo.Text = Get_Value_Field_Table("`descricao`", CO_Table_Eq_Compensador_Reativo, "`id` = " & ilng_id_eq_compensador_reativo_new, "", BD_Falcon, False, False)
            Txt_Nr_Serie_New.Text = Get_Value_Field_Table("`nf_serie`", CO_View_Eq_Compensador_Reativo, "`id` = " & ilng_id_eq_compensador_reativo_new, "", BD_Falcon, False, False)
            Txt_Id_Regiao.Text = Get_Value_Field_Table("`id_regiao`", CO_View_Eq_Compensador_Reativo, "`id` = " & ilng_id_eq_compensador_reativo_new, 0, BD_Falcon, False, False)
        End If

        ' This region fallback and the sigla and description lookups run even when no new id is
        ' set, using whatever Txt_Id_Regiao already holds.
        If CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)) = 0 Then
            If CDbl(IIf(IsNumeric(Txt_Id_Un_Compensador_Reativo.Text), Txt_Id_Un_Compensador_Reativo.Text, 0)) > 0 Then
                Txt_Id_Regiao.Text = Get_Value_Field_Table("`id_regiao`", CO_View_Un_Compensador_Reativo, "`id` = " & CDbl(Txt_Id_Un_Compensador_Reativo.Text), 0, BD_Falcon, False, False)
            End If
        End If
        Txt_Sg_Regiao.Text = Get_Value_Field_Table("`sigla`", CO_Table_Regiao, "`id` = " & CLng(Txt_Id_Regiao.Text), "", BD_Falcon, False, False)
        Txt_Ds_Regiao.Text = Get_Value_Field_Table("`descricao`", CO_Table_Regiao, "`id` = " & CLng(Txt_Id_Regiao.Text), "", BD_Falcon, False, False)

        ' Runs last, after both equipment sections and their regions are filled.
        Localizar_Dados_Eq_Compensador_Reativo()
    End Sub
#End Region

End Class
