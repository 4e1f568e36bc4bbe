' Handles the form's field events and checks the materials on the warehouse report (laudo) grids
' against the meter's and the branch connection's materials. F3 on an id box opens the matching
' search, the id boxes accept only filtered keystrokes, and leaving an order or report field runs
' its lookup. Most handlers act only while ibln_control_search is set. Valida_Informacao clears
' the three analysis boxes, runs the branch-connection and meter checks that append messages to
' them, and then rebuilds the meter report text. The deactivation checkboxes it reads are set when
' the movement type changes, and clicking them re-runs validation.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Clas_Main

Partial Public Class Frm_Movimento_Un_Consumidor_Dmv
    Inherits System.Windows.Forms.Form

#Region "Tratamento de Campos"

    ''' <summary>
    ''' Handles F3 in the id boxes. It finds the search button whose name is the sender's name with
    ''' the textbox prefix constant swapped for the button prefix constant. It searches the whole
    ''' control tree and keeps the last match. It then calls the search method named by
    ''' CO_Method_Button_Search_Sub_Tables through late binding, so that method sees the button as
    ''' its sender. If no button matches, Nothing is passed.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id_Pat.KeyDown, _
        Txt_Id_Tipo_Unc_Movimento.KeyDown
        Dim Button_Search As Button = Nothing

        If e.KeyCode = Keys.F3 Then

            ' Suppressing the key press stops F3 from reaching the KeyPress filter and the textbox
            ' text.
            e.SuppressKeyPress = True
            Dim ctls_array() As Control
            ' sender is Object, so sender.Name is resolved at run time. The True argument makes
            ' Find search nested containers as well as direct children.
            ctls_array = Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)

            For Each btn As Button In ctls_array
                If TypeOf btn Is Button Then
                    Button_Search = btn
                End If
            Next

            ' The original KeyEventArgs is passed along as the second argument of the late-bound
            ' call.
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Button_Search, e)

        End If

    End Sub
    ''' <summary>
    ''' On focus during search mode, selects all the text so typing replaces it. It also stores the
    ''' field's numeric value in idbl_Ctrl_Ids, which becomes 0 when the text is empty or not
    ''' numeric.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Pat.GotFocus, _
        Txt_Id_Tipo_Unc_Movimento.GotFocus, Txt_Id_Laudo_Almox_RL.GotFocus, _
        Txt_Id_Laudo_Almox_EQ.GotFocus, Txt_Sequencia_Os.GotFocus


        If ibln_control_search Then
            sender.SelectAll()
            ' For example, text "15" stores 15, while "" or "1a" stores 0.
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If

    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id_Pat.KeyPress, _
        Txt_Id_Tipo_Unc_Movimento.KeyPress, _
        Txt_Id_Laudo_Almox_RL.KeyPress, Txt_Id_Laudo_Almox_EQ.KeyPress, Txt_Sequencia_Os.KeyPress

        ' All five id or sequence fields share this keystroke filter.
        Integer_Only(e.KeyChar)
    End Sub
    ''' <summary>
    ''' When a positive movement type is entered, reads that type's "desativa" flag and copies it to
    ''' the branch-connection checkbox. The meter checkbox gets the same value only when the meter's
    ''' type id is 1 and is otherwise cleared. For example, flag True with meter type 2 checks the
    ''' branch box and clears the meter box.
    ''' </summary>
    Private Sub Txt_Id_Tipo_Unc_Movimento_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Unc_Movimento.TextChanged

        Dim Id_Tipo_Eq As Long = 0

        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                ' Val turns an empty or non-numeric meter id into 0, so the lookup then queries id
                ' 0.
                Id_Tipo_Eq = CLng(Get_Value_Field_Table(CO_Column_Id_Tipo_Eq_Medidor, CO_Table_Eq_Medidor, "`id` = " & CStr(Val(Txt_Id_Eq_Medidor.Text)), 0, Integracao.BD_Falcon, False, False))
                ' CDbl on the raw text is reached only after the IsNumeric and greater-than-zero
                ' test above.
                Chk_Desativa_Ramal_Ligacao.Checked = CBool(Get_Value_Field_Table("desativa", CO_Table_Tipo_Unc_Movimento, "`id` =" & CStr(CDbl(Txt_Id_Tipo_Unc_Movimento.Text)), False, Integracao.BD_Falcon, False, False))
                ' This line must follow the branch checkbox assignment, because it copies that
                ' checkbox's new state.
                Chk_Desativa_Eq_Medidor.Checked = CBool(IIf(Id_Tipo_Eq = 1, Chk_Desativa_Ramal_Ligacao.Checked, False))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Leaving the service-order sequence with a positive number looks up the commercial order by
    ''' that number, with 0 for the other two arguments.
    ''' </summary>
    Private Sub Txt_Sequencia_Os_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sequencia_Os.LostFocus

        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                Localizar_Os_Comercial(CLng(IIf(IsNumeric(sender.Text), sender.Text, 0)), 0, 0)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Both report id fields run the same report lookup with the same fixed arguments when left
    ''' with a positive value.
    ''' </summary>
    Private Sub Txt_Id_Laudo_Almox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Laudo_Almox_EQ.LostFocus, Txt_Id_Laudo_Almox_RL.LostFocus

        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                Localizar_Laudo_Almoxarifado(False, "")
            End If
        End If

    End Sub

#End Region


    ''' <summary>
    ''' Each date change during search mode sends a Right-arrow keystroke to the focused control,
    ''' which moves the picker's editing to the next date part.
    ''' </summary>
    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dtp_Dt_Movimento.ValueChanged

        If ibln_control_search Then
            SendKeys.Send("{Right}")
        End If

    End Sub

    ''' <summary>
    ''' Both deactivation checks read these checkboxes, so any click re-runs the whole validation
    ''' and refreshes the report text.
    ''' </summary>
    Private Sub Chk_Desativa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_Desativa_Eq_Medidor.Click, Chk_Desativa_Ramal_Ligacao.Click

        Valida_Informacao()

    End Sub

    ''' <summary>
    ''' Removes CR+LF pairs from the opinion boxes so they stay one paragraph. The assignment raises
    ''' TextChanged again, but that second pass finds nothing left to replace.
    ''' </summary>
    Private Sub Txt_Parecer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Parecer_Ramal_Ligacao.TextChanged, Txt_Parecer_Eq_Medidor.TextChanged

        If ibln_control_search Then
            sender.Text = (sender.Text.ToString.Replace(vbCrLf, ""))
        End If

    End Sub

#Region "Rotinas de Controle de Laudo Almoxarifado"

    ''' <summary>
    ''' Reads the phase, neutral, total-length and meter material fields, turning non-numeric text
    ''' into 0. The branch-connection check runs only when a branch connection id is positive, and
    ''' the meter check only when a meter id is positive.
    ''' </summary>
    Private Sub Valida_Informacao()

        Dim Id_Material_Almox_Fase As Double = CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_Fase.Text), Txt_Id_Material_Almox_Fase.Text, 0))
        Dim Id_Material_Almox_Neutro As Double = CDbl(IIf(IsNumeric(Txt_Id_Material_Almox_Neutro.Text), Txt_Id_Material_Almox_Neutro.Text, 0))
        Dim Vl_Comprimento_Total As Double = CDbl(IIf(IsNumeric(Txt_Vl_Total_Comprimento.Text), Txt_Vl_Total_Comprimento.Text, 0))
        Dim Id_Material_Almox As Double = CDbl(IIf(IsNumeric(Txt_Id_Material_Almox.Text), Txt_Id_Material_Almox.Text, 0))

        ' The message writers append, so the boxes must be emptied first or old messages would
        ' pile up across runs.
        Txt_Analise_Requisicao.Clear()
        Txt_Analise_Laudo_Eq_Medidor.Clear()
        Txt_Analise_Laudo_Ramal_Ligacao.Clear()

        If CDbl(IIf(IsNumeric(Txt_Id_Ramal_Ligacao.Text), Txt_Id_Ramal_Ligacao.Text, 0)) > 0 Then
            Valida_Material_Quantidade_Laudo(Id_Material_Almox_Fase, _
                                             Id_Material_Almox_Neutro, _
                                             Vl_Comprimento_Total)
        End If


        If CDbl(IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0)) > 0 Then
            Valida_Material_Laudo_Eq(Id_Material_Almox)
        End If


        ' The meter report text is rebuilt whether or not any messages were produced.
        Set_Text_Laudo()

    End Sub

    ''' <summary>
    ''' Validates the meter's warehouse material against the meter report grid. Material 0 gives a
    ''' "no relationship" message. Otherwise a missing material adds a report message. If the grid
    ''' marks the material for deactivation and the meter checkbox is clear, a message goes to the
    ''' request analysis box.
    ''' </summary>
    Private Sub Valida_Material_Laudo_Eq(ByVal Id_Material_Almox As Double)

        Dim lbln_Material_Validado As Boolean = False

        If Id_Material_Almox > 0 Then

            lbln_Material_Validado = IsValid_Material_Laudo_EQ(Id_Material_Almox)

            If lbln_Material_Validado = False Then
                Set_Valid_Laudo_EQ("O Código do material do equipamento medidor não existe no laudo.")
            End If

            If IsValid_Desativa_Material_Laudo_EQ(Id_Material_Almox) = True Then
                If Chk_Desativa_Eq_Medidor.Checked = False Then
                    Set_Valid("O material no laudo foi para desativação, você precisa marcar o campo desativa!")
                End If
            End If

        Else
            Set_Valid_Laudo_EQ("Não existe relacionamento do equipamento medidor com o código do material no almoxarifado.")
        End If

    End Sub

    ''' <summary>
    ''' Validates the phase and neutral wire materials against the branch report grid, choosing a
    ''' case from the two ids. For example, phase 10 and neutral 10 is one shared material checked
    ''' once. Phase 10 and neutral 0 checks only phase, and phase 0 and neutral 7 checks only
    ''' neutral. Phase 10 and neutral 7 checks each one separately. Both at 0 gives the "no
    ''' relationship" message.
    ''' </summary>
    Private Sub Valida_Material_Quantidade_Laudo(ByVal Id_Material_Almox_Fase As Double, _
                                                 ByVal Id_Material_Almox_Neutro As Double, _
                                                 ByVal Vl_Comprimento_Total As Double)

        Dim lbln_Material_Validado As Boolean = False
        Dim Vl_Qtde_Almoxarifado_Laudo As Double = 0

        If Id_Material_Almox_Fase > 0 OrElse Id_Material_Almox_Neutro > 0 Then


            ' The outer test guarantees at least one id is positive, so equality here means both
            ' wires use the same positive material.
            If Id_Material_Almox_Fase = Id_Material_Almox_Neutro Then

                lbln_Material_Validado = IsValid_Material_Laudo_RL(Id_Material_Almox_Fase)

                If lbln_Material_Validado = False Then
                    Set_Valid_Laudo_RL("O Código do material para os fios fase e neutro do ramal de ligação não existe no laudo.")
                End If

                If IsValid_Desativa_Material_Laudo_RL(Id_Material_Almox_Fase) = True Then
                    If Chk_Desativa_Ramal_Ligacao.Checked = False Then
                        Set_Valid("O material no laudo foi para desativação, você precisa marcar o campo desativa!")
                    End If
                End If

            ElseIf Id_Material_Almox_Fase > 0 AndAlso Id_Material_Almox_Neutro = 0 Then

                lbln_Material_Validado = IsValid_Material_Laudo_RL(Id_Material_Almox_Fase)

                If lbln_Material_Validado = False Then
                    Set_Valid_Laudo_RL("O Código do material para fio fase do ramal de ligação não existe no laudo.")
                End If

                If IsValid_Desativa_Material_Laudo_RL(Id_Material_Almox_Fase) = True Then
                    If Chk_Desativa_Ramal_Ligacao.Checked = False Then
                        Set_Valid("O material no laudo foi para desativação, você precisa marcar o campo desativa!")
                    End If
                End If

            ElseIf Id_Material_Almox_Neutro > 0 AndAlso Id_Material_Almox_Fase = 0 Then

                lbln_Material_Validado = IsValid_Material_Laudo_RL(Id_Material_Almox_Neutro)

                If lbln_Material_Validado = False Then
                    Set_Valid_Laudo_RL("O Código do material para fio neutro do ramal de ligação não existe no laudo.")
                End If

                If IsValid_Desativa_Material_Laudo_RL(Id_Material_Almox_Neutro) = True Then
                    If Chk_Desativa_Ramal_Ligacao.Checked = False Then
                        Set_Valid("O material no laudo foi para desativação, você precisa marcar o campo desativa!")
                    End If
                End If

            Else

                If Id_Material_Almox_Fase > 0 Then

                    ' In this both-positive case the neutral check below overwrites the flag, so
                    ' the quantity step depends on the neutral result only.
                    lbln_Material_Validado = IsValid_Material_Laudo_RL(Id_Material_Almox_Fase)

                    If lbln_Material_Validado = False Then
                        Set_Valid_Laudo_RL("O Código do material para fio fase do ramal de ligação não existe no laudo.")
                    End If

                    If IsValid_Desativa_Material_Laudo_RL(Id_Material_Almox_Fase) = True Then
                        If Chk_Desativa_Ramal_Ligacao.Checked = False Then
                            Set_Valid("O material no laudo foi para desativação, você precisa marcar o campo desativa!")
                        End If
                    End If
                End If

                If Id_Material_Almox_Neutro > 0 Then

                    lbln_Material_Validado = IsValid_Material_Laudo_RL(Id_Material_Almox_Neutro)

                    If lbln_Material_Validado = False Then
                        Set_Valid_Laudo_RL("O Código do material para fio neutro do ramal de ligação não existe no laudo.")
                    End If

                    If IsValid_Desativa_Material_Laudo_RL(Id_Material_Almox_Neutro) = True Then
                        If Chk_Desativa_Ramal_Ligacao.Checked = False Then
                            Set_Valid("O material no laudo foi para desativação, você precisa marcar o campo desativa!")
                        End If
                    End If
                End If

            End If


            ' Quantities are compared only when the last existence check passed. A grid quantity
            ' of 0, which also covers a material not found, is skipped. For example, a quantity of
            ' 25 against a total length of 30 adds a message, while 30 adds none.
            If lbln_Material_Validado = True Then

                If Id_Material_Almox_Fase = Id_Material_Almox_Neutro Then

                    ' When both wires share one material, its single report quantity is compared
                    ' with the total length, not with double the length.
                    Vl_Qtde_Almoxarifado_Laudo = Get_Qtde_Material_Laudo(Id_Material_Almox_Fase)

                    If Vl_Qtde_Almoxarifado_Laudo > 0 AndAlso Vl_Qtde_Almoxarifado_Laudo <> Vl_Comprimento_Total Then
                        Set_Valid_Laudo_RL("A Quantidade do material informado no laudo para os fios fase e neutro do ramal de ligação está diferente do comprimento.")
                    End If

                ElseIf Id_Material_Almox_Fase > 0 AndAlso Id_Material_Almox_Neutro = 0 Then

                    Vl_Qtde_Almoxarifado_Laudo = Get_Qtde_Material_Laudo(Id_Material_Almox_Fase)

                    If Vl_Qtde_Almoxarifado_Laudo > 0 AndAlso Vl_Qtde_Almoxarifado_Laudo <> Vl_Comprimento_Total Then
                        Set_Valid_Laudo_RL("A Quantidade do material informado no laudo para fio fase do ramal de ligação está diferente do comprimento.")
                    End If

                ElseIf Id_Material_Almox_Neutro > 0 AndAlso Id_Material_Almox_Fase = 0 Then

                    Vl_Qtde_Almoxarifado_Laudo = Get_Qtde_Material_Laudo(Id_Material_Almox_Neutro)

                    If Vl_Qtde_Almoxarifado_Laudo > 0 AndAlso Vl_Qtde_Almoxarifado_Laudo <> Vl_Comprimento_Total Then
                        Set_Valid_Laudo_RL("A Quantidade do material informado no laudo para fio neutro do ramal de ligação está diferente do comprimento.")
                    End If

                Else

                    ' In the both-positive case, each wire's quantity is compared with the same
                    ' total length.
                    If Id_Material_Almox_Fase > 0 Then
                        Vl_Qtde_Almoxarifado_Laudo = Get_Qtde_Material_Laudo(Id_Material_Almox_Fase)

                        If Vl_Qtde_Almoxarifado_Laudo > 0 AndAlso Vl_Qtde_Almoxarifado_Laudo <> Vl_Comprimento_Total Then
                            Set_Valid_Laudo_RL("A Quantidade do material informado no laudo para fio fase do ramal de ligação está diferente do comprimento.")
                        End If
                    End If

                    If Id_Material_Almox_Neutro > 0 Then

                        Vl_Qtde_Almoxarifado_Laudo = Get_Qtde_Material_Laudo(Id_Material_Almox_Neutro)

                        If Vl_Qtde_Almoxarifado_Laudo > 0 AndAlso Vl_Qtde_Almoxarifado_Laudo <> Vl_Comprimento_Total Then
                            Set_Valid_Laudo_RL("A Quantidade do material informado no laudo para fio neutro do ramal de ligação está diferente do comprimento.")
                        End If
                    End If
                End If
            End If

        Else
            Set_Valid_Laudo_RL("Não existe relacionamento do ramal de ligação com o código do material no almoxarifado.")
        End If

    End Sub

    ''' <summary>
    ''' Returns True at the first branch-grid row whose id_material_origem equals the id. The cell
    ''' value is compared through late binding. An empty grid counts as valid, so no "not in report"
    ''' message appears before a report is loaded.
    ''' </summary>
    Private Function IsValid_Material_Laudo_RL(ByVal Id_Material As Double) As Boolean

        Dim lbln_Material_Validado As Boolean = False

        With Dwg_Laudo_Det_Almox_RL

            If .Rows.Count > 0 Then
                For Each dgr As DataGridViewRow In .Rows
                    If dgr.Cells("id_material_origem").Value = Id_Material Then
                        lbln_Material_Validado = True
                        Exit For
                    End If
                Next
            Else
                lbln_Material_Validado = True
            End If

        End With

        Return lbln_Material_Validado

    End Function
    ''' <summary>
    ''' Returns True only for a branch-grid row that has the id, destino "desativação" and
    ''' almox_destino "ms". Both text tests ignore case. An empty grid or no such row returns False.
    ''' </summary>
    Private Function IsValid_Desativa_Material_Laudo_RL(ByVal Id_Material As Double) As Boolean

        Dim lbln_Material_Validado As Boolean = False

        With Dwg_Laudo_Det_Almox_RL

            If .Rows.Count > 0 Then
                For Each dgr As DataGridViewRow In .Rows

                    If dgr.Cells("id_material_origem").Value = Id_Material AndAlso _
                        dgr.Cells("destino").Value.ToString.ToLower = "desativação" AndAlso _
                        dgr.Cells("almox_destino").Value.ToString.ToLower = "ms" Then
                        lbln_Material_Validado = True
                        Exit For
                    End If
                Next
            Else
                lbln_Material_Validado = False
            End If

        End With

        Return lbln_Material_Validado

    End Function

    ''' <summary>
    ''' Works the same way as the branch check, but on the meter grid, and an empty grid also counts
    ''' as valid here.
    ''' </summary>
    Private Function IsValid_Material_Laudo_EQ(ByVal Id_Material As Double) As Boolean

        Dim lbln_Material_Validado As Boolean = False

        With Dwg_Laudo_Det_Almox_EQ

            If .Rows.Count > 0 Then
                For Each dgr As DataGridViewRow In .Rows
                    If dgr.Cells("id_material_origem").Value = Id_Material Then
                        lbln_Material_Validado = True
                        Exit For
                    End If
                Next
            Else
                lbln_Material_Validado = True
            End If

        End With


        Return lbln_Material_Validado

    End Function
    ''' <summary>
    ''' Works the same way as the branch deactivation test, but on the meter grid.
    ''' </summary>
    Private Function IsValid_Desativa_Material_Laudo_EQ(ByVal Id_Material As Double) As Boolean

        Dim lbln_Material_Validado As Boolean = False

        With Dwg_Laudo_Det_Almox_EQ

            If .Rows.Count > 0 Then
                For Each dgr As DataGridViewRow In .Rows
                    If dgr.Cells("id_material_origem").Value = Id_Material AndAlso _
                        dgr.Cells("destino").Value.ToString.ToLower = "desativação" AndAlso _
                        dgr.Cells("almox_destino").Value.ToString.ToLower = "ms" Then
                        lbln_Material_Validado = True
                        Exit For
                    End If
                Next
            Else
                lbln_Material_Validado = False
            End If


        End With


        Return lbln_Material_Validado

    End Function

    ''' <summary>
    ''' Returns quantidade_origem from the first branch-grid row with the id, or 0 when there is no
    ''' such row or the grid is empty. Only the branch-connection validation calls it.
    ''' </summary>
    Private Function Get_Qtde_Material_Laudo(ByVal Id_Material As Double) As Double

        Dim Vl_Qtde_Almox_Laudo As Double = 0

        With Dwg_Laudo_Det_Almox_RL

            If .Rows.Count > 0 Then
                For Each dgr As DataGridViewRow In .Rows
                    If dgr.Cells("id_material_origem").Value = Id_Material Then
                        Vl_Qtde_Almox_Laudo = CDbl(dgr.Cells("quantidade_origem").Value)
                        Exit For
                    End If
                Next
            End If

        End With

        Return Vl_Qtde_Almox_Laudo

    End Function

    ''' <summary>
    ''' Appends " - " plus the message, with ";" in front when the box already has non-blank text.
    ''' For example, two calls give " - A; - B". Refresh repaints the box at once.
    ''' </summary>
    Private Sub Set_Valid_Laudo_EQ(ByVal Message As String)
        With Txt_Analise_Laudo_Eq_Medidor
            .Text &= IIf(.Text.Trim.Length > 0, ";", "") & " - " & Message
            .Refresh()
        End With
    End Sub

    Private Sub Set_Valid_Laudo_RL(ByVal Message As String)
        With Txt_Analise_Laudo_Ramal_Ligacao
            .Text &= IIf(.Text.Trim.Length > 0, ";", "") & " - " & Message
            .Refresh()
        End With
    End Sub

    ''' <summary>
    ''' Works like the report writers, but for the request analysis box, and it separates messages
    ''' with a new line instead of ";".
    ''' </summary>
    Private Sub Set_Valid(ByVal Message As String)

        With Txt_Analise_Requisicao
            .Text &= IIf(Txt_Analise_Requisicao.Text.Trim.Length > 0, vbNewLine, "") & " - " & Message
            Txt_Analise_Requisicao.Refresh()
        End With

    End Sub

    ''' <summary>
    ''' Rebuilds the meter report text first and then the branch-connection text.
    ''' </summary>
    Private Sub Set_Text_Laudo()
        Set_Text_Laudo_Eq_Medidor()
        Set_Text_Laudo_RL()
    End Sub
    ''' <summary>
    ''' Fills the meter opinion only when a positive movement type is set. The meter movement type
    ''' id is 3 when the meter deactivation box is checked and 2 otherwise, and its description is
    ''' read from the movement type table. The installation date query runs before the type check,
    ''' so it runs even when the text is left unchanged.
    ''' </summary>
    Private Sub Set_Text_Laudo_Eq_Medidor()

        Dim Id_Tipo_Mov As Double = 2
        Dim Ds_Tipo_Mov As String = String.Empty
        Dim dt_Instalacao As Date = CDate(Get_Value_Field_Table("`dt_instalacao`", CO_View_Eq_Medidor, "`id` = " & CStr(Val(Txt_Id_Eq_Medidor.Text)), "1900-01-01", Integracao.BD_Falcon, False, False))

        If CDbl(IIf(IsNumeric(Txt_Id_Tipo_Unc_Movimento.Text), Txt_Id_Tipo_Unc_Movimento.Text, 0)) > 0 Then

            If Chk_Desativa_Eq_Medidor.Checked = True Then
                Id_Tipo_Mov = 3
            Else
                Id_Tipo_Mov = 2
            End If

            Ds_Tipo_Mov = CStr(Get_Value_Field_Table("descricao", CO_Table_Tipo_Eq_Movimento, "`id` = " & CStr(Id_Tipo_Mov), "", Integracao.BD_Falcon, False, False))

            ' The sentence joins the meter serial (digits only), the installation date, region,
            ' material, movement description, date, reason, service order and asset fields.
            ' Assigning it fires the CR+LF-stripping TextChanged handler while search mode is set.
            Txt_Parecer_Eq_Medidor.Text = "O equipamento medidor com o número de série " & _
                                          Numeric_Only(Txt_Sg_Eq_Medidor.Text) & _
                                          " ( " & Txt_Ds_Eq_Medidor.Text.Trim & " )" & _
                                          ", sendo a última movimentação de instalação em " & Format(dt_Instalacao, "dd/MM/yyyy") & _
                                          " no perímetro " & Txt_Ds_Regiao.Text.ToLower & _
                                          ", vinculado ao código do almoxarifado " & Txt_Id_Material_Almox.Text & _
                                          " ( " & Txt_Ds_Material_Almox.Text.Trim & " )" & _
                                          ", foi " & Ds_Tipo_Mov.ToLower & _
                                          " em " & Format(Dtp_Dt_Movimento.Value, "dd/MM/yyyy") & _
                                          " pelo motivo ( " & Txt_Ds_Tipo_Unc_Movimento.Text.ToLower & _
                                          " ). Realizado pela ordem de serviço de número " & Txt_Sequencia_Os.Text & _
                                          ", com protocolo ( " & Txt_Id_Os_Comercial.Text & " - " & Txt_Id_Sub_Os_Comercial.Text & _
                                          "), serviço solicitado " & Txt_Class_Comercial.Text & _
                                          ". Registrado no patrimônio de referênccia (" & Txt_Ds_Pat.Text & _
                                          ") com tipo ( " & Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text & _
                                          " ) na ordem " & Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text & _
                                          " e sub-ordem " & Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text & _
                                          "."
        End If

    End Sub

#End Region

End Class
