' Validates a seccionador equipment swap on the form and searches the records that feed it. Search
' routines load the old and new equipment, the patrimony, the commercial service order and the
' warehouse report and requisition; the report and requisition fill the Dwg_Laudo_Det_Almox and
' Dwg_Saida_Det_Almox grids. Valid_Information then checks the material codes against those grids,
' writes messages into the two analysis text boxes, and finally composes the Txt_Parecer
' narrative. The ibln_control_search flag is shared state: it turns off newline stripping in
' Txt_Parecer while the service order loads.
Imports Falcon_Rel
Imports Falcon_Sys
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos

Partial Public Class Frm_Movimento_Eq_Seccionador_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps Txt_Parecer on a single line, but only while ibln_control_search is True;
    ''' Search_Service_Order_Commercial clears the flag around its load so text written then keeps
    ''' its line breaks.
    ''' </summary>
    Private Sub Txt_Parecer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Parecer.TextChanged
        If (ibln_control_search) Then
            With sender
                ' Assigning Text raises TextChanged again, but the second pass finds no newline,
                ' so the value stops changing.
                .Text = .Text.ToString.Replace(vbNewLine, "")
            End With
        End If
    End Sub
    ''' <summary>
    ''' Runs the checks in a fixed order. It clears both analysis boxes first because the
    ''' Set_Valid_* helpers only append. It then validates the removed material against the report
    ''' grid and the installed material against the requisition grid, and last rebuilds the Parecer
    ''' text.
    ''' </summary>
    Private Sub Valid_Information()
        ' Non-numeric or empty text becomes 0, for example "12a" gives 0. The Valid_Material_*
        ' routines treat 0 as having no warehouse material link.
        Dim Id_Material_Old As Double = IIf(IsNumeric(Txt_Id_Material_Almox_Old.Text), Txt_Id_Material_Almox_Old.Text, 0)
        Dim Id_Material_New As Double = IIf(IsNumeric(Txt_Id_Material_Almox_New.Text), Txt_Id_Material_Almox_New.Text, 0)
        Txt_Analise_Requisicao.Clear()
        Txt_Analise_Laudo.Clear()

        'Verifica a necessidade dos requisitos do material.
        If IIf(IsNumeric(Txt_Id_Eq_Seccionador_Old.Text), Txt_Id_Eq_Seccionador_Old.Text, 0) > 0 Then Valid_Material_Report(Id_Material_Old)
        ' Each side is checked only when its equipment id is above 0, so a swap with only one side
        ' filled validates just that side.
        If IIf(IsNumeric(Txt_Id_Eq_Seccionador_New.Text), Txt_Id_Eq_Seccionador_New.Text, 0) > 0 Then Valid_Material_Out(Id_Material_New)

        'Sequência na escrita do texto da movimentação.
        Set_Text_Report()

    End Sub
    ''' <summary>
    ''' Walks a chain of preconditions: old equipment id, then report id, then material id. The
    ''' first one that fails adds one message and stops. The grid checks run only when all three are
    ''' above 0.
    ''' </summary>
    Private Sub Valid_Material_Report(Id_Material_Almox As Double)
        Dim lgc_Report As Boolean = False

        If IIf(IsNumeric(Txt_Id_Eq_Seccionador_Old.Text), Txt_Id_Eq_Seccionador_Old.Text, 0) > 0 Then
            If IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0) > 0 Then
                If (Id_Material_Almox > 0) Then
                    ' An empty report grid counts as valid here, so no "not in report" message
                    ' appears when no report rows were loaded.
                    lgc_Report = IsValid_Material_Report(Id_Material_Almox)
                    ' Set_Valid_Report joins messages with "; ", so several report problems stay
                    ' on one line.
                    If (Not lgc_Report) Then Call Set_Valid_Report("O código do material do equipamento seccionador a retirar não existe no laudo.")
                    'Verifica o movimento de Desativação.
                    If IsValid_Disabled_Material_Report(Id_Material_Almox) AndAlso Not Chk_Desativa.Checked Then Call Set_Valid_Out("O material no laudo foi para desativação, você precisa marcar o campo desativa!")
                Else
                    ' Reached when the old equipment has no warehouse material code, which
                    ' Valid_Information reads from Txt_Id_Material_Almox_Old.
                    Call Set_Valid_Report("Não existe relacionamento do equipamento seccionador com o código do material no almoxarifado.")
                End If
            Else
                Call Set_Valid_Report("Não foi informado o laudo do almoxarifado.")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Returns True only when a report row for this material has destino "desativação" and
    ''' almox_destino "ms". The comparison ignores case because both sides are lowered, but accents
    ''' must match. An empty grid gives False.
    ''' </summary>
    Private Function IsValid_Disabled_Material_Report(Id_Material As Double) As Boolean
        Dim lgc_Disabled As Boolean = False

        With Dwg_Laudo_Det_Almox
            If .Rows.Count > 0 Then
                For Each Dwg_Row As DataGridViewRow In .Rows
                    ' Cell values are compared late-bound against the Double id, so a cell holding
                    ' "15" matches 15.
                    If Dwg_Row.Cells("id_material_origem").Value = Id_Material Then
                        ' AndAlso skips the second cell when destino does not match. Both cells
                        ' are read through ToString, so a Nothing value there would throw.
                        If Dwg_Row.Cells("destino").Value.ToString.ToLower = "desativação" AndAlso
                            Dwg_Row.Cells("almox_destino").Value.ToString.ToLower = "ms" Then
                            lgc_Disabled = True
                            Exit For
                        End If
                    End If
                Next
            Else
                'Não foi definido nenhum registro de laudo.
                lgc_Disabled = False
            End If
        End With

        Return lgc_Disabled
    End Function
    ''' <summary>
    ''' Mirrors Valid_Material_Report for the equipment being installed. It requires the new
    ''' equipment id, then a requisition id, then a material id, and its messages go to the
    ''' requisition analysis box.
    ''' </summary>
    Private Sub Valid_Material_Out(Id_Material_Almox As Double)
        Dim lgc_Out As Boolean = False

        If IIf(IsNumeric(Txt_Id_Eq_Seccionador_New.Text), Txt_Id_Eq_Seccionador_New.Text, 0) > 0 Then
            If IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0) > 0 Then
                If Id_Material_Almox > 0 Then
                    lgc_Out = IsValid_Material_Out(Id_Material_Almox)
                    ' As with the report, an empty requisition grid passes, so this message only
                    ' appears when rows exist and none carries the material.
                    If (Not lgc_Out) Then Call Set_Valid_Out("O código do material do equipamento seccionador a instalar não existe na requisição.")
                Else
                    Call Set_Valid_Out("Não existe relacionamento do equipamento seccionador com o código do material no almoxarifado.")
                End If
            Else
                Call Set_Valid_Out("Não foi informado a requisição do almoxarifado.")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Linear search for the first report row whose id_material_origem equals the id; Exit For
    ''' stops at the first hit, so duplicates make no difference.
    ''' </summary>
    Private Function IsValid_Material_Report(Id_Material As Double) As Boolean
        Dim lgc_Report As Boolean = False

        With Dwg_Laudo_Det_Almox
            ' With no rows the result is forced to True so the missing report detail adds no error
            ' message.
            If .Rows.Count > 0 Then
                For Each Dwg_Row As DataGridViewRow In .Rows
                    If Dwg_Row.Cells("id_material_origem").Value = Id_Material Then
                        lgc_Report = True
                        Exit For
                    End If
                Next
            Else
                'Não foi definido nenhum registro de laudo.
                lgc_Report = True 'Para não contabilizar a validação.
            End If
        End With

        Return lgc_Report
    End Function
    ''' <summary>
    ''' Same search over the requisition grid, but it matches on the id_material column instead of
    ''' id_material_origem.
    ''' </summary>
    Private Function IsValid_Material_Out(Id_Material As Double) As Boolean
        Dim lgc_Out As Boolean = False

        With Dwg_Saida_Det_Almox
            ' An empty requisition grid returns True, for the same reason as the report search.
            If .Rows.Count > 0 Then
                For Each Dwg_Row As DataGridViewRow In .Rows
                    If Dwg_Row.Cells("id_material").Value = Id_Material Then
                        lgc_Out = True
                        Exit For
                    End If
                Next
            Else
                'Não foi definido nenhum registro de requisição.
                lgc_Out = True
            End If
        End With

        Return lgc_Out
    End Function
    ''' <summary>
    ''' Appends one report problem. The first message starts with " - " and later ones are joined
    ''' with ";", giving text like " - A; - B".
    ''' </summary>
    Private Sub Set_Valid_Report(Message As String)
        With Txt_Analise_Laudo
            ' The separator depends on the trimmed current text, so whitespace left in the box
            ' still counts as empty.
            .Text &= IIf(.Text.Trim.Length > 0, ";", "") & " - " & Message
            .Refresh()
        End With
    End Sub
    ''' <summary>
    ''' Same append pattern as Set_Valid_Report, but each requisition message goes on its own line.
    ''' </summary>
    Private Sub Set_Valid_Out(Message As String)
        With Txt_Analise_Requisicao
            .Text &= IIf(.Text.Trim.Length > 0, vbNewLine, "") & " - " & Message
            .Refresh()
        End With
    End Sub
    ''' <summary>
    ''' Composes the Parecer narrative from the old equipment fields, the service order, the
    ''' movement dates and the patrimony order data. It only writes when a movement motive id is
    ''' set, so otherwise any earlier text is left as it is.
    ''' </summary>
    Private Sub Set_Text_Report()
        Dim Id_Type_Movement As Double = 2
        Dim Str_Ds_Type_Movement As String = String.Empty
        ' Installation date of the old equipment, queried by its id; "1900-01-01" is passed as the
        ' default argument, and an id of 0 is used when the box is not numeric.
        Dim Dte_Dt_Instalacao As DateTime = CType(Get_Value_Field_Table("`dt_instalacao`", CO_View_Eq_Seccionador, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Eq_Seccionador_Old.Text), Txt_Id_Eq_Seccionador_Old.Text, 0)), "1900-01-01", Integracao.BD_Falcon, False, False), DateTime)

        ' The whole text is skipped unless the motive id is a positive number.
        If IIf(IsNumeric(Txt_Id_Tipo_Motivo_Movimento.Text), Txt_Id_Tipo_Motivo_Movimento.Text, 0) > 0 Then
            ' Chooses movement type 3 when the motive text equals 6 or the deactivate box is
            ' checked, and 2 otherwise. For example, motive 4 with the box unchecked gives 2.
            If Txt_Id_Tipo_Motivo_Movimento.Text = 6 OrElse Chk_Desativa.Checked Then Id_Type_Movement = 3 Else Id_Type_Movement = 2
            ' The type description is lowered and inserted after "foi", so the sentence wording
            ' comes straight from the movement type table.
            Str_Ds_Type_Movement = Get_Value_Field_Table("descricao", CO_Table_Tipo_Eq_Movimento, "`id` = " & Id_Type_Movement, "", Integracao.BD_Falcon, False, False)
            ' Fields are concatenated as they are, apart from trimming, lowering and Numeric_Only
            ' on the serial number. An empty control leaves an empty gap in the sentence.
            Me.Txt_Parecer.Text = "O equipamento seccionador com o número de série " + Numeric_Only(Me.Txt_Nr_Serie_Old.Text) +
                " ( " + Me.Txt_Ds_Eq_Seccionador_Old.Text.Trim +
                " ), sendo a última movimentação de instalação em " + Format(Dte_Dt_Instalacao, "dd/MM/yyyy") +
                " no perímetro " + Me.Txt_Ds_Regiao_Old.Text.ToLower +
                ", vinculado ao código do almoxarifado " + Me.Txt_Id_Material_Almox_Old.Text +
                " ( " + Me.Txt_Ds_Material_Almox_Old.Text.Trim + " ), foi " + Str_Ds_Type_Movement.ToLower +
                " em " + Format(Me.Dtp_Dt_Retirada.Value, "dd/MM/yyyy") +
                " pelo motivo ( " + Me.Txt_Ds_Tipo_Motivo_Movimento.Text.ToLower +
                " ). Realizado pela ordem de serviço de número " + Me.Txt_Sequencia_Os.Text +
                ", com protocolo ( " + Me.Txt_Id_Os_Comercial.Text + " - " + Me.Txt_Id_Sub_Os_Comercial.Text +
                "), serviço solicitado " + Me.Txt_Class_Comercial.Text +
                ". Registrado no patrimônio de referênccia (" + Me.Txt_Ds_Pat.Text +
                ") com tipo ( " + Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text +
                " ) na ordem " + Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text +
                " e sub-ordem " + Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text + "."
        End If

    End Sub
    ''' <summary>
    ''' Loads the equipment being removed. Ids of 0 or less are ignored with no message. A patrimony
    ''' must be set first. On success it refreshes the group box and reloads the patrimony region
    ''' order data.
    ''' </summary>
    Private Sub Search_Eq_Disconnector_Old(ByVal Id As Double)
        'Verifica o código informado. 
        If Id > 0 Then
            'Verifica se definiu o patrimônio.
            If IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0) > 0 Then
                ' Writes Id into the text box only when the box is blank, 0 or different, so an
                ' unchanged value is not reassigned.
                If IIf(IsNumeric(Txt_Id_Eq_Seccionador_Old.Text), Txt_Id_Eq_Seccionador_Old.Text, 0) = 0 OrElse
                    Txt_Id_Eq_Seccionador_Old.Text <> Id Then
                    Txt_Id_Eq_Seccionador_Old.Text = Id
                End If
                ' The "Old" suffix tells Set_Dmv_Eq_Disconnector which group of controls to fill;
                ' a False result only shows a message and leaves the id already written to the
                ' box.
                If (Not Set_Dmv_Eq_Disconnector(Me, Id, "Old")) Then
                    'Retornou a mensagem de erro!
                    MessageBox.Show("O equipamento seccionador não existe ou não atende as regras!" + vbNewLine +
                                    "Favor selecione outro registro.",
                                    Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    'O código do patromônio está preenchido e o equipamento retorno com sucesso!
                    Call Gbx_Eq_Seccionador_Retirar.Update()
                    'Atualiza os dados do código do patrimônio.
                    Call Search_Patrimony_Region()
                End If
            Else
                'Não foi definido um código de patrimônio.
                MessageBox.Show("O código do patrimônio não foi definido!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Sends the user back to the patrimony field, since both equipment searches depend
                ' on it.
                Call Txt_Id_Pat.Focus() : Call Txt_Id_Pat.SelectAll()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same flow as Search_Eq_Disconnector_Old for the equipment being installed, with one extra
    ''' precondition checked first: the point movement type must be chosen.
    ''' </summary>
    Private Sub Search_Eq_Disconnector_New(ByVal Id As Double)

        ' Unlike the old side, a missing movement type shows an error even when Id is 0 or less.
        If IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0) > 0 Then
            'Verifica o código informado. 
            If Id > 0 Then
                'Verifica se definiu o patrimônio.
                If IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0) > 0 Then

                    'Verifica se definiu o código do equipamento novo.
                    If IIf(IsNumeric(Txt_Id_Eq_Seccionador_New.Text), Txt_Id_Eq_Seccionador_New.Text, 0) = 0 OrElse
                        Txt_Id_Eq_Seccionador_New.Text <> Id Then
                        Txt_Id_Eq_Seccionador_New.Text = Id
                    End If

                    'Carrega os detalhes do novo equipamento seccionador.
                    If (Not Set_Dmv_Eq_Disconnector(Me, Id, "New")) Then
                        'Retornou a mensagem de erro!
                        MessageBox.Show("O equipamento seccionador não existe ou não atende as regras!" + vbNewLine +
                                        "Favor selecione outro registro.",
                                        Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        'O código do patromônio está preenchido e o equipamento retorno com sucesso!
                        Call Gbx_Eq_Seccionador_Instalar.Update()
                        'Atualiza os dados do código do patrimônio.
                        Call Search_Patrimony_Region()
                    End If


                Else
                    'Não foi definido um código de patrimônio.
                    MessageBox.Show("O código do patrimônio não foi definido!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Call Txt_Id_Pat.Focus() : Call Txt_Id_Pat.SelectAll()
                End If
            End If
        Else
            'O tipo de movimento não está definido.
            MessageBox.Show("O tipo do movimento não foi selecionado!" + vbNewLine +
                            "Favor verifique.", Default_MessageBox_System,
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub
    ''' <summary>
    ''' Receives a selection from a search screen and routes it. The branches are tested in order,
    ''' so a non-blank istr_aux_search takes priority over the patrimony table, and the default
    ''' sub-table search runs only when there is no aux search.
    ''' </summary>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, Table_Name As String)

        ' The aux string is trimmed only in this first test, so a value made of spaces alone
        ' reaches the second branch when the table is the patrimony table.
        If Table_Name <> CO_Table_Pat AndAlso istr_aux_search.Trim.Length = 0 Then
            'Registro selecionado foi um tipo.
            Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, ""), "", CO_Navigate_Broad, "", "", Nothing)
        ElseIf (istr_aux_search.Length > 0) Then
            ' The match is on a substring and ignores case, so a tag containing both "old" and
            ' "new" runs both searches with the same Id.
            If (istr_aux_search.ToLower.Contains("old")) Then
                Call Search_Eq_Disconnector_Old(Id)
            End If

            If (istr_aux_search.ToLower.Contains("new")) Then
                Call Search_Eq_Disconnector_New(Id)
            End If

        ElseIf (Table_Name = CO_Table_Pat) Then
            ' Selects the patrimony by id, filtered by the criterion derived from the point
            ' movement type. The region reload runs only when a positive patrimony id ends up in
            ' the box.
            Call Set_Pat_Id(Me, Nothing, True, Id, Get_Criterion_Id_Type_Patrimony_In_Type_Pnt_Moviment(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0)))
            If (IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0) > 0) Then Call Search_Patrimony_Region()
        End If

    End Sub
    ''' <summary>
    ''' Loads the commercial order and then reloads everything that depends on it: the dates, the
    ''' patrimony, the warehouse report and the requisition. Last, it warns when the order status
    ''' does not pass IsValid_Service_Ordem_Status_LinkCenter.
    ''' </summary>
    Private Sub Search_Service_Order_Commercial(ByVal Sequencia_Os As Long, ByVal Protocolo As Double, ByVal Sub_Protocolo As Long)
        Dim Dte_Factory As Date

        ' Stops Txt_Parecer_TextChanged from stripping newlines while Set_Dmv_Os_Comercial fills
        ' the form; the flag is set back to True right after.
        ibln_control_search = False

        Dte_Factory = Set_Dmv_Os_Comercial(Me, Sequencia_Os, Protocolo, Sub_Protocolo)

        ibln_control_search = True

        ' When idte_moviment has a year below 1951, both date pickers take the date returned by
        ' Set_Dmv_Os_Comercial; otherwise both take idte_moviment.
        If idte_moviment.Year < 1951 Then
            Dtp_Dt_Instalacao.Value = Dte_Factory
            Dtp_Dt_Retirada.Value = Dte_Factory
        Else
            Dtp_Dt_Instalacao.Value = idte_moviment
            Dtp_Dt_Retirada.Value = idte_moviment
        End If

        'Carrega novamente o patrimônio selecionado.
        Search_Patrimony()

        'O laudo do almoxarifado.
        Search_Report_Warehouse()

        'A requisição do almoxarifado.
        Search_Requisition_Warehouse()

        'É lançado diretamente no centro de custo de manutenção.
        If (Not IsValid_Service_Ordem_Status_LinkCenter(Txt_Status_Os_Comercial.Text, Txt_Status_Sub_Os_Comercial.Text)) Then
            MessageBox.Show(Message_Service_Orden_Not_Conclude, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
    ''' <summary>
    ''' Reloads the patrimony only while its id box is editable, then always refreshes the region
    ''' data, even when the box is read-only.
    ''' </summary>
    Private Sub Search_Patrimony()

        ' A typed id reloads that patrimony's period; an empty or 0 id searches by date instead.
        If (Me.Txt_Id_Pat.ReadOnly = False) Then
            'Carrega os detalhes do patrimônio.
            If IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0) > 0 Then
                Set_Pat_Period(Me, Txt_Id_Pat.Text, True, False)
            Else
                ' Uses the later of the two picker dates. For example, installation on day 5 and
                ' removal on day 8 passes the removal date.
                Set_Pat_Id(Me, IIf(Dtp_Dt_Instalacao.Value >= Dtp_Dt_Retirada.Value, Dtp_Dt_Instalacao.Value, Dtp_Dt_Retirada.Value), True, 0, Get_Criterion_Id_Type_Patrimony_In_Type_Pnt_Moviment(IIf(IsNumeric(Txt_Id_Tipo_Pnt_Movimento.Text), Txt_Id_Tipo_Pnt_Movimento.Text, 0)))
            End If
        End If

        'Para a filtragem de região é preciso definir primeiro o patrimônio.
        Call Search_Patrimony_Region()

    End Sub
    ''' <summary>
    ''' Fetches order details for each side that has a region, provided a patrimony is set. The new
    ''' region uses the installation date with "ODI" and fills the "New" controls; the old region
    ''' uses the removal date with "ODD" and fills the "Old" controls.
    ''' </summary>
    Private Sub Search_Patrimony_Region()

        'Traz as ordens de serviço do Banco de Dados Vida. 
        If IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0) > 0 AndAlso
            IIf(IsNumeric(Txt_Id_Regiao_New.Text), Txt_Id_Regiao_New.Text, 0) > 0 Then
            'Carrega as informações de servicos do patrimônio.
            Call Set_Pat_Det_Movement(Me, Txt_Id_Pat.Text, Txt_Id_Regiao_New.Text, Dtp_Dt_Instalacao.Value, "ODI", "New")
        End If

        'Traz as ordens de serviço do Banco de Dados Vida. 
        If IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0) > 0 AndAlso
            IIf(IsNumeric(Txt_Id_Regiao_Old.Text), Txt_Id_Regiao_Old.Text, 0) > 0 Then
            'Carrega as informações de servicos do patrimônio.
            Call Set_Pat_Det_Movement(Me, Txt_Id_Pat.Text, Txt_Id_Regiao_Old.Text, Dtp_Dt_Retirada.Value, "ODD", "Old")
        End If

    End Sub
    ''' <summary>
    ''' Lets Set_Dmv_Laudo_Almoxarifado resolve the report from the current id and OS sequence, then
    ''' reads the id box again, so the value present after that call decides whether the detail grid
    ''' loads.
    ''' </summary>
    Private Sub Search_Report_Warehouse(Optional Other_Report As Boolean = False)
        'Informa o código default para o tipo de movimento.

        Call Set_Dmv_Laudo_Almoxarifado(Me, IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0),
                                        IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0), Other_Report, "", "")

        'Carrega o laudo do almoxarifado.
        If IIf(IsNumeric(Txt_Id_Laudo_Almox.Text), Txt_Id_Laudo_Almox.Text, 0) > 0 Then
            ' Fills Dwg_Laudo_Det_Almox from the warehouse database; IsValid_Material_Report and
            ' IsValid_Disabled_Material_Report read this grid.
            Call Load_Sub_Tables_DataGridView(CO_Table_Report_Details_Warehouse,
                                          New DataGridView() {Dwg_Laudo_Det_Almox},
                                          Get_Criterion_Report_Details_Warehouse(Txt_Id_Laudo_Almox.Text),
                                          "", False, Nothing, Integracao.BD_Almox, False, -1, False)
        End If

    End Sub
    ''' <summary>
    ''' Same pattern as Search_Report_Warehouse for the warehouse requisition, also passing the
    ''' commercial protocol and sub-protocol.
    ''' </summary>
    Private Sub Search_Requisition_Warehouse(Optional Other_Requisition As Boolean = False)
        'Informa o código default para o tipo de movimento.

        Call Set_Dmv_Requisicao_Almoxarifado(Me, IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0),
                                             IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0),
                                             IIf(IsNumeric(Txt_Id_Os_Comercial.Text), Txt_Id_Os_Comercial.Text, 0),
                                             IIf(IsNumeric(Txt_Id_Sub_Os_Comercial.Text), Txt_Id_Sub_Os_Comercial.Text, 0),
                                             Other_Requisition, "")

        'Carrega a saída do almoxarifado.
        If IIf(IsNumeric(Txt_Id_Saida_Almox.Text), Txt_Id_Saida_Almox.Text, 0) > 0 Then
            ' Fills Dwg_Saida_Det_Almox, the grid IsValid_Material_Out searches; if the id box is
            ' not above 0 after the call, the grid is not reloaded.
            Call Load_Sub_Tables_DataGridView(CO_Table_Out_Details_Warehouse,
                                          New DataGridView() {Dwg_Saida_Det_Almox},
                                          Get_Criterion_Out_Details_Warehouse(Txt_Id_Saida_Almox.Text),
                                          "", False, Nothing, Integracao.BD_Almox, False, -1, False)
        End If

    End Sub
End Class
