' Drives the meter-equipment movement form's field events and its validation against the warehouse
' report and requisition grids. Each id box stores its numeric value as a baseline when it gets
' focus. When it loses focus, it runs a lookup, and the sub-table boxes do so only if the value
' changed. Nearly every handler acts only while ibln_control_search is True. Valida_Informacao
' clears both analysis boxes and checks the old meter against Dwg_Laudo_Det_Almox and the new
' meter against Dwg_Saida_Det_Almox. It then calls Set_Text_Laudo, which rebuilds the Txt_Parecer
' opinion text from the reason, the deactivation flag and the meter fields.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sys
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main

Partial Public Class Frm_Movimento_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

#Region "Declarações"

#End Region 'OK

#Region "Controles"
    ''' <summary>
    ''' The four movement-reason navigation buttons share this handler.
    ''' Get_Control_Fields_Sub_Tables resolves the fields from the clicked button's name. The
    ''' opinion text is then rebuilt, because Set_Text_Laudo reads the reason id and the
    ''' deactivation flag.
    ''' </summary>
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Reg_Pri_Tipo_Motivo_Movimento.Click, Btn_Reg_Ult_Tipo_Motivo_Movimento.Click, Btn_Reg_Prox_Tipo_Motivo_Movimento.Click, Btn_Reg_Ant_Tipo_Motivo_Movimento.Click

        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.name, False, "", True, True, False, False, ""), "", "", Nothing)

        '-- Sequence Control Files Laudo, Requisição and Sugestão Final.
        Set_Text_Laudo()

    End Sub

    ''' <summary>
    ''' Opens the registration form for the sub table tied to the button, preloaded with the id
    ''' currently typed. Each handled button needs a textbox whose name is the button name with
    ''' CO_Button_Registration replaced by CO_TextBox_Id.
    ''' </summary>
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cadastro_Tipo_Motivo_Movimento.Click, Btn_Cadastro_Eq_Medidor.Click, Btn_Cadastro_Pat.Click

        Dim obj_Form_Sub_Tables = New Call_Forms
        Dim _text_box As TextBox = Nothing

        '-- Pego a própria instancia do botão e localizo a textbox do id para passar parâmetro de preload.
        For Each _text_box_item As TextBox In Me.Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)
            If TypeOf _text_box_item Is TextBox Then
                _text_box = _text_box_item
            End If
        Next

        ' Empty or non-numeric text is sent as Id 0.
        obj_Form_Sub_Tables.Id = IIf(IsNumeric(_text_box.Text), _text_box.Text, 0)

        Call_Form(Me, sender, obj_Form_Sub_Tables)

    End Sub

    ''' <summary>
    ''' Passes True here, while the report-id box's LostFocus passes False for the same lookup.
    ''' </summary>
    Private Sub Btn_Localiza_Outro_Laudo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Localiza_Outro_Laudo.Click
        '-- Localiza um novo laudo caso o laudo selecionado por padrão esteja errado.
        Localizar_Laudo_Almoxarifado(True)

    End Sub
#End Region 'OK

#Region "Controle dos Id recebem o Registro de Sub Tabelas"
    ''' <summary>
    ''' Runs a lookup only when the value is positive and differs from the baseline saved in
    ''' Txt_Id_GotFocus. For example, entering with 15 and leaving with 15 sends no query. Changing
    ''' it to 16 calls Localizar_Sub_Tabelas("16", table name derived from the control name).
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) _
    Handles Txt_Id_Tipo_Motivo_Movimento.LostFocus, _
            Txt_Id_Eq_Medidor.LostFocus, _
            Txt_Id_Pat.LostFocus

        If ibln_control_search Then

            ' Non-numeric or blank text becomes 0, so it never triggers a lookup.
            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then

                If Not idbl_Ctrl_Ids = Convert.ToDouble(sender.Text) Then

                    Localizar_Sub_Tabelas(sender.text, Normalize_Table_Name(sender.Name))

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' F3 in a sub-table id box acts like its search button. The button is found by swapping
    ''' CO_TextBox_Id for CO_Button_Search in the box name, and the method named by
    ''' CO_Method_Button_Search_Sub_Tables is called late-bound with that button as sender.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles Txt_Id_Tipo_Motivo_Movimento.KeyDown, _
            Txt_Id_Eq_Medidor.KeyDown, _
            Txt_Id_Pat.KeyDown

        Dim obj_Button_Search As Button = Nothing

        If e.KeyCode = Keys.F3 Then

            ' Suppressing the key press also keeps the following KeyPress event from firing for
            ' F3.
            e.SuppressKeyPress = True

            For Each obj_Button As Button In Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)
                If TypeOf obj_Button Is Button Then
                    obj_Button_Search = obj_Button
                End If
            Next

            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, obj_Button_Search, e)

        End If

    End Sub

    ''' <summary>
    ''' Selecting all lets the next keystroke replace the id. The stored idbl_Ctrl_Ids is compared
    ''' only by Txt_Id_Sub_Tabelas_LostFocus; the OS, report and requisition boxes record it without
    ''' using it.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
    Handles Txt_Id_Tipo_Motivo_Movimento.GotFocus, _
            Txt_Sequencia_Os.GotFocus, _
            Txt_Id_Eq_Medidor.GotFocus, _
            Txt_Id_Pat.GotFocus, _
            Txt_Id_Laudo_Almox.GotFocus, _
            Txt_Id_Saida_Almox.GotFocus

        If ibln_control_search Then

            sender.SelectAll()
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))

        End If

    End Sub
#End Region 'OK

#Region "Controle de togle button"

    ''' <summary>
    ''' Each change of an install or removal date sends a Right arrow to the focused control, moving
    ''' the picker to its next date segment.
    ''' </summary>
    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Dtp_Dt_Instalacao.ValueChanged, _
            Dtp_Dt_Retirada.ValueChanged

        If ibln_control_search Then
            SendKeys.Send("{Right}")
        End If

    End Sub
#End Region 'OK

#Region "Controle dos textbox "
    ''' <summary>
    ''' All id and sequence boxes send every typed character through Integer_Only.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(ByVal sender As System.Object, _
                                ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Txt_Id_Tipo_Motivo_Movimento.KeyPress, _
            Txt_Sequencia_Os.KeyPress, _
            Txt_Id_Eq_Medidor.KeyPress, _
            Txt_Id_Pat.KeyPress, _
            Txt_Id_Laudo_Almox.KeyPress, _
            Txt_Id_Saida_Almox.KeyPress

        Integer_Only(e.KeyChar)

    End Sub

    ''' <summary>
    ''' Loads the reason's desativa flag into Chk_Desativa. This runs on every keystroke, so typing
    ''' 12 queries id 1 and then id 12. The text is put into the SQL condition only after the
    ''' numeric check.
    ''' </summary>
    Private Sub Txt_Id_Tipo_Motivo_Movimento_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Motivo_Movimento.TextChanged

        If ibln_control_search Then

            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then

                Chk_Desativa.Checked = Get_Value_Field_Table("`desativa`", CO_Table_Tipo_Motivo_Movimento, "`id` = " & sender.Text, False, Integracao.BD_Falcon, False, False)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Looks up the commercial service order by its sequence, passing 0 for the other two
    ''' arguments. No baseline is compared, so each exit with a positive value repeats the lookup.
    ''' </summary>
    Private Sub Txt_Sequencia_Os_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Sequencia_Os.LostFocus

        If ibln_control_search Then

            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then Localizar_Os_Comercial(IIf(IsNumeric(sender.Text), sender.Text, 0), 0, 0)

        End If

    End Sub

    ''' <summary>
    ''' Looks up the warehouse report with False, unlike the explicit search button, on each exit
    ''' with a positive id.
    ''' </summary>
    Private Sub Txt_Id_Laudo_Almox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id_Laudo_Almox.LostFocus

        If ibln_control_search Then

            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then Localizar_Laudo_Almoxarifado(False)

        End If

    End Sub

    ''' <summary>
    ''' Loads the warehouse requisition on each exit with a positive id.
    ''' </summary>
    Private Sub Txt_Id_Saida_Almox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id_Saida_Almox.LostFocus

        If ibln_control_search Then

            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then Localizar_Requisicao_Almoxarifado()

        End If

    End Sub

    ''' <summary>
    ''' Re-validating on click matters because the deactivation warning depends on this box.
    ''' Set_Text_Laudo also uses it to choose movement type 3.
    ''' </summary>
    Private Sub Chk_Desativa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_Desativa.Click

        Valida_Informacao()

    End Sub

    ''' <summary>
    ''' Line breaks are removed as they appear. Assigning Text raises TextChanged again, but the
    ''' second pass finds nothing left to replace, so the recursion ends.
    ''' </summary>
    Private Sub Txt_Parecer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Parecer.TextChanged

        If ibln_control_search Then
            sender.Text = sender.Text.ToString.Replace(vbNewLine, "")
        End If

    End Sub

#End Region

#Region "Regras de negócio e chamada para validações de movimentação de equipamentos medidor em desuso"
    ''' <summary>
    ''' Adjusts the new-meter inputs to the movement type in istr_type_mov_eq. Install clears the
    ''' old-meter fields, remove always locks the new-meter fields, and install or replace lock them
    ''' once a new meter id is set. Only replace can return False, and any other type changes
    ''' nothing and returns True.
    ''' </summary>
    Private Function Regras_Campos() As Boolean

        Dim bln_retorno_metodo As Boolean = True

        Select Case istr_type_mov_eq

            Case CO_Rule_Mov_Eq_Install
                '-- Instalação, Não pode existir o equipamento medidor na rota.

                Txt_Id_Eq_Medidor_Old.Clear()
                Txt_Sg_Eq_Medidor_Old.Clear()
                Txt_Ds_Eq_Medidor_Old.Clear()

                If ilng_id_equipamento_medidor_new > 0 Then

                    Txt_Id_Eq_Medidor.ReadOnly = True
                    Txt_Sg_Eq_Medidor.ReadOnly = True
                    Txt_Ds_Eq_Medidor.ReadOnly = True
                    Btn_Localiza_Eq_Medidor.Enabled = False
                    Btn_Cadastro_Eq_Medidor.Enabled = False

                End If

            Case CO_Rule_Mov_Eq_Remove
                '-- Retirada, Não pode existir o equipamento medidor a instalar.

                Txt_Id_Eq_Medidor.ReadOnly = True
                Txt_Sg_Eq_Medidor.ReadOnly = True
                Txt_Ds_Eq_Medidor.ReadOnly = True
                Btn_Localiza_Eq_Medidor.Enabled = False
                Btn_Cadastro_Eq_Medidor.Enabled = False

                '-- Substituição, Pode ter todos as descrições de medidor preenchidos.
            Case CO_Rule_Mov_Eq_Replace
                ' Replace needs an old meter. The fields below are still locked even when False is
                ' returned.
                If ilng_id_equipamento_medidor_old = 0 Then bln_retorno_metodo = False

                If ilng_id_equipamento_medidor_new > 0 Then

                    Txt_Id_Eq_Medidor.ReadOnly = True
                    Txt_Sg_Eq_Medidor.ReadOnly = True
                    Txt_Ds_Eq_Medidor.ReadOnly = True
                    Btn_Localiza_Eq_Medidor.Enabled = False
                    Btn_Cadastro_Eq_Medidor.Enabled = False

                End If

        End Select

        Return bln_retorno_metodo

    End Function

    ''' <summary>
    ''' Material ids come from the text boxes, with non-numeric text read as 0. Both analysis boxes
    ''' are cleared first, so messages from an earlier run never pile up. Each side is validated
    ''' only when its meter id is positive, and the opinion text is rebuilt last.
    ''' </summary>
    Private Sub Valida_Informacao()

        Dim dbl_Id_Material_Old As Double = IIf(IsNumeric(Txt_Id_Material_Almox_Old.Text), Txt_Id_Material_Almox_Old.Text, 0)
        Dim dbl_Id_Material_New As Double = IIf(IsNumeric(Txt_Id_Material_Almox_New.Text), Txt_Id_Material_Almox_New.Text, 0)

        Txt_Analise_Requisicao.Clear()
        Txt_Analise_Laudo.Clear()

        '-- Não existe equipamento no laudo (Equipamento que está na rota).
        If CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor_Old.Text), Txt_Id_Eq_Medidor_Old.Text, 0)) > 0 Then Valida_Material_Laudo(dbl_Id_Material_Old)

        '-- Não existe equipamento na saída para instalar (Equipamento para instalar).
        If CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0)) > 0 Then Valida_Material_Saida(dbl_Id_Material_New)

        Set_Text_Laudo()

    End Sub

    ''' <summary>
    ''' Checks the old meter, the report id and then the material id in that order, and reports the
    ''' first one missing. The deactivation reminder is written to Txt_Analise_Requisicao, not to
    ''' the report box.
    ''' </summary>
    Private Sub Valida_Material_Laudo(ByVal Id_Material_Almox As Double)

        Dim bln_valid_mato As Boolean = False

        If CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor_Old.Text), Txt_Id_Eq_Medidor_Old.Text, 0)) > 0 Then 'Id Equipamento

            If CDbl(IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0)) > 0 Then 'Id Laudo

                If Id_Material_Almox > 0 Then 'Meterial no almoxarifado

                    ' An empty report grid counts as valid, so a report without lines yields no
                    ' material message.
                    bln_valid_mato = IsValid_Material_Laudo(Id_Material_Almox)

                    If Not bln_valid_mato Then
                        '-- Não existe equipamento (Equipamento para instalar).
                        Set_Valid_Laudo("O Código do material do equipamento medidor não existe no laudo.")

                    End If

                    ' Asks for the deactivation flag only when a report line sends this material
                    ' to deactivation in the ms warehouse and the box is unchecked.
                    If IsValid_Desativa_Material_Laudo(Id_Material_Almox) Then
                        If Not Chk_Desativa.Checked Then Set_Valid_Requisicao("O material no laudo foi para desativação, você precisa marcar o campo desativa!")
                    End If

                Else
                    Set_Valid_Laudo("Não existe relacionamento do equipamento medidor com o código do material no almoxarifado.")

                End If

            Else
                Set_Valid_Laudo("Não foi informado o laudo do almoxarifado.")

            End If

        End If

    End Sub

    ''' <summary>
    ''' Mirrors Valida_Material_Laudo for the new meter against the requisition, without any
    ''' deactivation check.
    ''' </summary>
    Private Sub Valida_Material_Saida(ByVal Id_Material_Almox As Double)

        Dim bln_valid_mato As Boolean = False

        If CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0)) > 0 Then 'Id Equipamento

            If CDbl(IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0)) > 0 Then 'Id Requisição (Saída)

                If Id_Material_Almox > 0 Then 'Meterial no almoxarifado

                    bln_valid_mato = IsValid_Material_Saida(Id_Material_Almox)

                    If Not bln_valid_mato Then
                        '-- Não existe equipamento (Equipamento para instalar).
                        Set_Valid_Requisicao("O código do material do equipamento medidor a instalar não existe na requisição.")

                    End If

                Else
                    Set_Valid_Requisicao("Não existe relacionamento do equipamento medidor com o código do material no almoxarifado.")

                End If

            Else
                Set_Valid_Requisicao("Não foi informado a requisição do almoxarifado.")

            End If

        End If

    End Sub

    ''' <summary>
    ''' Scans the report lines for id_material_origem equal to the given id and stops at the first
    ''' match. With rows 101 and 205, id 205 gives True and id 300 gives False.
    ''' </summary>
    Private Function IsValid_Material_Laudo(ByVal Id_Material As Double) As Boolean

        Dim bln_isvalid As Boolean = False

        With Dwg_Laudo_Det_Almox

            If .Rows.Count > 0 Then

                For Each gvr As DataGridViewRow In .Rows

                    If gvr.Cells("id_material_origem").Value = Id_Material Then
                        bln_isvalid = True
                        Exit For
                    End If

                Next

            Else
                ' An empty grid is treated as a match.
                bln_isvalid = True

            End If

        End With

        Return bln_isvalid

    End Function

    Private Function IsValid_Desativa_Material_Laudo(ByVal Id_Material As Double) As Boolean

        Dim bln_isvalid As Boolean = False

        With Dwg_Laudo_Det_Almox

            ' This returns False on an empty grid, so with no report lines loaded the caller
            ' does not ask for the deactivation flag.
            If .Rows.Count > 0 Then

                For Each gvr As DataGridViewRow In .Rows

                    ' All three conditions must hold, and both text columns are compared in lower
                    ' case. A row with material 205, destino "Desativação" and almox_destino "MS"
                    ' gives True for id 205.
                    If gvr.Cells("id_material_origem").Value = Id_Material AndAlso _
                       gvr.Cells("destino").Value.ToString.ToLower = "desativação" AndAlso _
                       gvr.Cells("almox_destino").Value.ToString.ToLower = "ms" Then
                        '-- Validação final.

                        bln_isvalid = True
                        Exit For

                    End If

                Next

            Else
                bln_isvalid = False

            End If

        End With

        Return bln_isvalid

    End Function

    ''' <summary>
    ''' Same scan as IsValid_Material_Laudo, but over the requisition grid's id_material column. It
    ''' also returns True when the grid is empty.
    ''' </summary>
    Private Function IsValid_Material_Saida(ByVal Id_Material As Double) As Boolean

        Dim bln_isvalid As Boolean = False

        With Dwg_Saida_Det_Almox

            If .Rows.Count > 0 Then

                For Each gvr As DataGridViewRow In .Rows

                    If gvr.Cells("id_material").Value = Id_Material Then
                        bln_isvalid = True
                        Exit For
                    End If

                Next

            Else
                bln_isvalid = True

            End If

        End With

        Return bln_isvalid

    End Function

    Private Sub Set_Valid_Laudo(ByVal Message As String)

        With Txt_Analise_Laudo

            ' Messages are joined with ";". The first call gives " - A", and a second gives " - A;
            ' - B".
            .Text &= IIf(.Text.Trim.Length > 0, ";", "") & " - " & Message
            ' Refresh repaints the box at once instead of waiting for the next paint cycle.
            .Refresh()

        End With

    End Sub
    Private Sub Set_Valid_Requisicao(ByVal Message As String)

        With Txt_Analise_Requisicao

            ' Each message after the first starts on a new line, for example " - A", a new line,
            ' then " - B".
            .Text &= IIf(Txt_Analise_Requisicao.Text.Trim.Length > 0, vbNewLine, "") & " - " & Message
            .Refresh()

        End With

    End Sub

    ''' <summary>
    ''' Builds the opinion sentence only when a positive reason id is present, otherwise Txt_Parecer
    ''' is left unchanged. The old meter's install date is read from CO_View_Eq_Medidor before that
    ''' check. The movement-type description comes from CO_Table_Tipo_Eq_Movimento for id 2 or id 3.
    ''' </summary>
    Private Sub Set_Text_Laudo()

        Dim dbl_type_mov As Double = 2.0
        Dim str_des_type_mov As String = String.Empty

        Dim dat_result As Date = Get_Value_Field_Table("`dt_instalacao`", CO_View_Eq_Medidor, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor_Old.Text), Txt_Id_Eq_Medidor_Old.Text, 0)), "1900-01-01", Integracao.BD_Falcon, False, False)

        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Motivo_Movimento.Text), Txt_Id_Tipo_Motivo_Movimento.Text, 0)) > 0 Then

            ' The text is compared with 6 numerically, so "06" also matches. Either that reason or
            ' a checked deactivation box selects type 3, and anything else selects type 2.
            If Txt_Id_Tipo_Motivo_Movimento.Text = 6 OrElse Chk_Desativa.Checked Then
                dbl_type_mov = 3.0
            Else
                dbl_type_mov = 2.0
            End If

            str_des_type_mov = Get_Value_Field_Table("descricao", CO_Table_Tipo_Eq_Movimento, "`id` = " & dbl_type_mov, "", Integracao.BD_Falcon, False, False)

            ' Numeric_Only keeps only the digits of the old serial. Both dates are formatted as
            ' dd/MM/yyyy, and the type description, region and reason are lowercased.
            Txt_Parecer.Text = "O equipamento medidor com o número de série " & Numeric_Only(Txt_Sg_Eq_Medidor_Old.Text) & " ( " & Txt_Ds_Eq_Medidor_Old.Text.Trim & " )" & _
                                 ", sendo a última movimentação de instalação em " & Format(dat_result, "dd/MM/yyyy") & " no perímetro " & Txt_Ds_Regiao_Old.Text.ToLower & _
                                 ", vinculado ao código do almoxarifado " & Txt_Id_Material_Almox_Old.Text & " ( " & Txt_Ds_Material_Almox_Old.Text.Trim & " )" & _
                                 ", foi " & str_des_type_mov.ToLower & " em " & Format(Dtp_Dt_Retirada.Value, "dd/MM/yyyy") & _
                                 " pelo motivo ( " & Txt_Ds_Tipo_Motivo_Movimento.Text.ToLower & " )" & _
                                 ". Realizado pela ordem de serviço de número " & Txt_Sequencia_Os.Text & _
                                 ", com protocolo ( " & Txt_Id_Os_Comercial.Text & " - " & Txt_Id_Sub_Os_Comercial.Text & ")" & _
                                 ", serviço solicitado " & Txt_Class_Comercial.Text & _
                                 ". Registrado no patrimônio de referênccia (" & Txt_Ds_Pat.Text & ") com tipo ( " & Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text & _
                                 " ) na ordem " & Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text & " e sub-ordem " & Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text & "."

        End If

    End Sub

#End Region
End Class
