Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sys.Clas_Objetos
Imports Falcon_Sys.Mod_Hand
Imports Falcon_Sys.Mod_Control_Class
Imports Falcon_Sys.Mod_Control_Form
Imports Falcon_Sys.Mod_Control_Class_Sheet
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sys.Mod_Report
Imports Falcon_Sys.Frm_Seleciona_Saida_Almox
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Control_Datas
Imports Falcon_Sys.Clas_Controle_Datas


Partial Public Class Frm_Cadastro_Clientes_Pendentes
    Inherits System.Windows.Forms.Form

#Region "Métodos"

#Region "Private"

#Region "Tsp_Barra_Opcoes"

#Region "Tsb_Un_Consumidor"

    ''' <summary>
    ''' Handles the consumer-unit toolbar button for whichever pending list is active. Each list
    ''' runs its own chain of guards (already executed, id above zero, meter in use, dependent
    ''' orders, warehouse withdrawal). Only a row that passes every guard reaches a movement screen.
    ''' Any failed guard shows a message and leaves without opening anything. An empty list or a
    ''' list with no selected row does nothing and shows nothing.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Un_Consumidor_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Un_Consumidor.Click

        ' Every local starts at zero, an empty string or Nothing. At most one list branch runs per
        ' click, and it fills only the locals it needs, so any field a branch never reads is
        ' passed on at that starting value.
        Dim dbl_Id As Double = 0
        Dim dbl_Id_Falcon As Double = 0
        ' lng_Id_Eq_Medidor holds the selected row's meter. lng_Id_Eq_Medidor_old is read only by
        ' the meter list, where it is checked for dependent orders and becomes Id_Eq_Meterage_Old.
        Dim lng_Id_Eq_Medidor As Long = 0
        Dim lng_Id_Eq_Medidor_old As Long = 0
        ' The dates come from different columns per list. The new-client list reads dt_conexao,
        ' the connection list reads both dt_conexao and dt_ligacao, and the other lists read
        ' dt_movimento.
        Dim dt_Dt_Movimento As DateTime = Nothing
        Dim dt_Dt_Conecao As DateTime = Nothing
        Dim dt_Dt_Ligacao As DateTime = Nothing
        ' dbl_Id_seq_fatd, dbl_Id_os_fatd and int_Id_sub_os_fatd are read in every list and reach
        ' Id_Sequencia_Os, Protocol and SubProtocol. dbl_Id_seq_sub_fatd is read only by the
        ' exchange list.
        Dim dbl_Id_seq_fatd As Double = 0
        Dim dbl_Id_seq_sub_fatd As Double = 0
        Dim dbl_Id_os_fatd As Double = 0
        Dim int_Id_sub_os_fatd As Integer = 0
        ' The four commercial-class strings are read only by the exchange list. There the
        ' sub-class code among them chooses between the remove and the install fields.
        Dim str_Os_Id_class_comercial As String = String.Empty
        Dim str_Os_Id_class_comercial_sub As String = String.Empty
        Dim str_Os_Ds_class_comercial As String = String.Empty
        Dim str_Os_Ds_class_comercial_sub As String = String.Empty
        ' The withdrawal id and description first hold the row's values and seed the withdrawal
        ' dialog. After an OK they are replaced by this form's text box values.
        Dim dbl_Id_saida_almox As Double = 0
        Dim str_Ds_Saida_Almox As String = String.Empty
        ' bol_Verifica comes from each list's verifica column and is the first guard every branch
        ' tests.
        Dim bol_Verifica As Boolean = False
        ' Zone, book and account identify the row's unit. They feed the in-use check and, in the
        ' disconnection and exchange lists, the Identifier_Zone, Identifier_Book and
        ' Identifier_Account fields.
        Dim str_Zona As String = String.Empty
        Dim str_Livro As String = String.Empty
        Dim str_Conta As String = String.Empty
        ' str_Nova_Zona holds the formatted zlc of the unit that already uses a meter. It serves
        ' only to build the in-use message.
        Dim str_Nova_Zona As String = String.Empty

        Dim str_Descricao As String = String.Empty

        ' The voltage-group type and notable point feed
        ' IsValid_Meterage_Phase_Connection_Notable_Point. The meter list takes the voltage group
        ' from its grid, while the exchange list reads both values from the unit view.
        Dim dbl_Id_tipo_grupo_tensao As Double = 0
        Dim dbl_Id_Ponto_Notavel As Double = 0
        ' lng_Id_Ramal_Ligacao is read only by the disconnection list, which passes it as
        ' Id_Call_Extension_Old.
        Dim lng_Id_Ramal_Ligacao As Long = 0
        ' The meter acronym and description are read only by the exchange list. It copies them
        ' into the old or the new meter fields depending on the sub-class code.
        Dim str_Sg_Eq_Medidor As String = String.Empty
        Dim str_Ds_Eq_Medidor As String = String.Empty
        Dim str_Sg_Eq_Medidor_old As String = String.Empty
        Dim str_Ds_Eq_Medidor_old As String = String.Empty
        ' str_Message follows one rule wherever it is tested. Empty or whitespace text lets the
        ' row continue, and any other text is shown while nothing opens.
        Dim str_Message As String = String.Empty


        ' The region and measurement-pattern triples are read only by the exchange list. They are
        ' copied unchanged into the Region and Type_Default_Meterage fields of obj_Calls.
        Dim int_Id_regiao As Integer = 0
        Dim str_Sg_regiao As String = String.Empty
        Dim str_Ds_regiao As String = String.Empty

        Dim int_Id_tipo_padrao_medicao As Integer = 0
        Dim str_Sg_tipo_padrao_medicao As String = String.Empty
        Dim str_Ds_tipo_padrao_medicao As String = String.Empty

        ' One Call_Forms instance is created per click and filled by the chosen branch. Properties
        ' that branch does not assign keep whatever a new Call_Forms holds.
        Dim obj_Calls As Call_Forms = New Call_Forms
        ' frm_Saida_Almox is only declared here. The new-client, connection, other and
        ' service-drop lists each create it, show it and dispose it.
        Dim frm_Saida_Almox As Falcon_Sys.Frm_Seleciona_Saida_Almox


        ' istr_name_method selects the list. Both sides are trimmed and lowercased, so a name that
        ' differs only in case or surrounding spaces still matches. A name matching none of the
        ' lists makes the click do nothing.
        If istr_name_method.Trim.ToLower = Dwg_Clientes_Pendentes.Name.Trim.ToLower Then

            ' In this list a row must pass, in order, verifica, a positive id, the
            ' meter-not-in-use check, the dependent-order check and the withdrawal dialog before
            ' Call_Form receives obj_Calls.
            With Dwg_Clientes_Pendentes

                If .Rows.Count > 0 Then
                    ' Only the row at index 0 of SelectedRows is read, so when several rows are
                    ' selected the others are ignored.
                    If .SelectedRows.Count > 0 Then

                        ' Each numeric cell goes through IsNumeric first, and non-numeric text
                        ' becomes 0. A row with a non-numeric id therefore fails the dbl_Id > 0
                        ' test further down, and the click ends without a message.
                        dbl_Id = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id").Value.ToString(), 0)
                        ' id_falcon uses the same IsNumeric fallback, so for example "abc" gives
                        ' 0. Its value becomes obj_Calls.Id and also decides whether
                        ' Id_Eq_Meterage_New is set.
                        dbl_Id_Falcon = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_falcon").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_falcon").Value.ToString(), 0)

                        ' These three order identifiers serve twice. They are the first three
                        ' arguments of the withdrawal dialog and later become Id_Sequencia_Os,
                        ' Protocol and SubProtocol.
                        dbl_Id_seq_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_seq_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_seq_fatd").Value.ToString(), 0)
                        dbl_Id_os_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_os_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_os_fatd").Value.ToString(), 0)
                        ' int_Id_sub_os_fatd is an Integer, so the numeric cell text is converted
                        ' to Integer rather than to Double like the other identifiers.
                        int_Id_sub_os_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_sub_os_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_sub_os_fatd").Value.ToString(), 0)

                        ' The withdrawal description is taken with ToString, so a database null in
                        ' that cell gives an empty string rather than a 0.
                        dbl_Id_saida_almox = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_saida_almox").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_saida_almox").Value.ToString(), 0)
                        str_Ds_Saida_Almox = .SelectedRows.Item(0).Cells("ds_saida_almox").Value.ToString

                        ' The description is passed unchanged, without trimming, as
                        ' Ds_Un_Consumer.
                        str_Descricao = .SelectedRows.Item(0).Cells("descricao").Value.ToString

                        ' This meter id is what the in-use check and the dependency check receive.
                        ' It becomes Id_Eq_Meterage_New only when id_falcon is above zero.
                        lng_Id_Eq_Medidor = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_eq_medidor").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_eq_medidor").Value.ToString(), 0)

                        dbl_Id_tipo_grupo_tensao = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_tipo_grupo_tensao").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_tipo_grupo_tensao").Value.ToString(), 0)
                        ' A cell that is not a date leaves Nothing, which for DateTime is
                        ' DateTime.MinValue. That value is then passed to the dependency check and
                        ' to Dt_Conection.
                        dt_Dt_Conecao = IIf(IsDate(.SelectedRows.Item(0).Cells("dt_conexao").Value.ToString()) = True, .SelectedRows.Item(0).Cells("dt_conexao").Value.ToString(), Nothing)
                        ' The verifica cell value is converted to Boolean directly, with no
                        ' IsNumeric-style fallback like the numeric columns have.
                        bol_Verifica = .SelectedRows.Item(0).Cells("verifica").Value

                        ' Zone, book and account are assigned from Value without ToString and rely
                        ' on implicit conversion to String.
                        str_Zona = .SelectedRows.Item(0).Cells("zona").Value
                        str_Livro = .SelectedRows.Item(0).Cells("livro").Value
                        str_Conta = .SelectedRows.Item(0).Cells("conta").Value

                        ' A ticked verifica column means the movement for this row was already
                        ' carried out, so the row is refused before any lookup.
                        If Not bol_Verifica Then

                            ' This guard has no Else, so a zero or negative id ends the click
                            ' silently, unlike the verifica refusal.
                            If dbl_Id > 0 Then

                                ' The meter must not be in use by another unit; zone, book and
                                ' account identify this row's own unit. Only after that are
                                ' dependent pending orders on the same meter checked, using the
                                ' connection date.
                                If Not IsValid_Meterage_In_Use(lng_Id_Eq_Medidor, str_Zona, str_Livro, str_Conta) Then

                                    ' An empty message means no other pending order depends on
                                    ' this meter. Any text is shown as it is and stops the click.
                                    str_Message = Get_Clients_Pending_Eq_Medidor_Dependent(lng_Id_Eq_Medidor, dt_Dt_Conecao)

                                    ' Trim makes a message made only of spaces or line breaks
                                    ' count as empty, so that row is let through.
                                    If str_Message.Trim.Length = 0 Then

                                        ' The withdrawal dialog comes only after the meter checks
                                        ' pass, so stock is never confirmed for an order that the
                                        ' checks would reject. The dialog starts from the row's
                                        ' current withdrawal id and description.
                                        frm_Saida_Almox = New Falcon_Sys.Frm_Seleciona_Saida_Almox(dbl_Id_os_fatd, int_Id_sub_os_fatd, dbl_Id_seq_fatd, dbl_Id_saida_almox, str_Ds_Saida_Almox)

                                        ' ShowDialog blocks with this form as owner. Its result is
                                        ' kept in dlg_Saida_Almox so the dialog can be disposed at
                                        ' once.
                                        Dim dlg_Saida_Almox As Windows.Forms.DialogResult = frm_Saida_Almox.ShowDialog(Me)
                                        ' Disposal happens before the result test, and only the
                                        ' saved DialogResult is consulted afterwards.
                                        frm_Saida_Almox.Dispose()

                                        If dlg_Saida_Almox = Windows.Forms.DialogResult.OK Then
                                            ' The confirmed withdrawal is read back from this
                                            ' form's Txt_Id_Saida_Almox and Txt_Ds_Saida_Almox,
                                            ' not from frm_Saida_Almox. The value passed on is
                                            ' therefore whatever those boxes hold after the dialog
                                            ' closes. A non-numeric id box gives 0.
                                            dbl_Id_saida_almox = IIf(IsNumeric(Txt_Id_Saida_Almox.Text) = True, Txt_Id_Saida_Almox.Text, 0)
                                            ' Trim removes surrounding spaces from the confirmed
                                            ' description before it reaches Ds_Saida_Almox.
                                            str_Ds_Saida_Almox = Txt_Ds_Saida_Almox.Text.Trim
                                        Else
                                            ' Any result other than OK, including closing the
                                            ' dialog, ends the click here. No movement screen
                                            ' opens without a confirmed withdrawal.
                                            MessageBox.Show("Você não informou ou confirmou a requisição do almoxarifado!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                            Exit Sub
                                        End If

                                        With obj_Calls

                                            .Id = dbl_Id_Falcon
                                            ' Criterion_Owner is the constant "1 = 1" in every
                                            ' branch that goes through Call_Form. The
                                            ' disconnection list does not set it.
                                            .Criterion_Owner = "1 = 1"
                                            ' In this list Id_Aux and Id_Clients_Pending both
                                            ' carry the pending row id, while Id carries
                                            ' id_falcon.
                                            .Id_Aux = dbl_Id

                                            .Id_Clients_Pending = dbl_Id
                                            ' Id_Pat comes from this form's text box, and a
                                            ' non-numeric value gives 0.
                                            .Id_Pat = IIf(IsNumeric(Txt_Id_Pat.Text) = True, Txt_Id_Pat.Text, 0)
                                            .Value_Aux = Chk_Filter_News.Checked

                                            ' Value_Aux and Client_New both follow the news filter
                                            ' checkbox, so the same row is handled as a new client
                                            ' only while that filter is ticked.
                                            .Client_New = Chk_Filter_News.Checked
                                            ' New_Connection is False here. Only the connection
                                            ' list sets it True.
                                            .New_Connection = False

                                            .Protocol = dbl_Id_os_fatd
                                            .SubProtocol = int_Id_sub_os_fatd
                                            .Id_Sequencia_Os = dbl_Id_seq_fatd

                                            ' Id_Pat_Det and Id_Pat_Det_Old are set to 0 in every
                                            ' branch except the disconnection list, which leaves
                                            ' them unassigned.
                                            .Id_Pat_Det = 0
                                            .Id_Pat_Det_Old = 0

                                            ' These fields receive the values read back after the
                                            ' dialog's OK, not the withdrawal originally shown in
                                            ' the grid.
                                            .Id_Saida_Almox = dbl_Id_saida_almox
                                            .Ds_Saida_Almox = str_Ds_Saida_Almox

                                            ' Id_Eq_Meterage_New is set only for a row with an
                                            ' id_falcon above zero. Otherwise it keeps the value a
                                            ' new Call_Forms holds.
                                            If dbl_Id_Falcon > 0 Then
                                                .Id_Eq_Meterage_New = lng_Id_Eq_Medidor
                                            End If

                                            ' The turn-on situation and position are fixed for
                                            ' this list whatever the row holds.
                                            .Id_Situation_Table = Id_Un_Consumer_Situation_Turn_On
                                            .Id_Position_Table = Id_Un_Consumer_Position_In_Turn_On

                                            ' Dt_Movimento is not assigned in this list, so
                                            ' Dt_Conection is the only date obj_Calls receives
                                            ' here.
                                            .Dt_Conection = dt_Dt_Conecao

                                            ' Change_Eq_Meterage is True only in the meter,
                                            ' exchange and other lists. Here it is False.
                                            .Change_Eq_Meterage = False
                                            ' The description stays as read from the grid, with no
                                            ' trimming, unlike the withdrawal description.
                                            .Ds_Un_Consumer = str_Descricao

                                        End With

                                        ' sender is the clicked toolbar button and is passed
                                        ' through unchanged with the filled obj_Calls.
                                        Call_Form(Me, sender, obj_Calls)

                                    Else
                                        ' Dependency messages use the Information icon, while a
                                        ' meter in use is shown with the Error icon.
                                        MessageBox.Show(str_Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                        Exit Sub
                                    End If

                                Else

                                    ' Looks up the zlc of the unit that holds this meter so the
                                    ' in-use message can name it. The Z.L.C line is appended only
                                    ' when that lookup returns text.
                                    str_Nova_Zona = Get_Value_Field_Table("`zlc`", Falcon_Dic.Clas_Objetos.CO_View_Un_Consumidor, "`id_eq_medidor` = " & lng_Id_Eq_Medidor, "", Integracao.BD_Falcon, False, True)
                                    ' Formatting happens before the length test, so the Z.L.C line
                                    ' depends on the formatted text rather than on the raw zlc.
                                    str_Nova_Zona = Format_Identifier_Unity_Consumer(str_Nova_Zona)

                                    ' The Error icon marks this refusal. vbNewLine puts the Z.L.C
                                    ' value on its own line below the standard in-use text.
                                    MessageBox.Show(Message_Eq_Meterage_In_Use & IIf(str_Nova_Zona.Trim.Length > 0, vbNewLine & "Z.L.C: " & str_Nova_Zona, ""), Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Exit Sub
                                End If

                            End If

                        Else
                            ' This refusal needs no Exit Sub because nothing follows it inside the
                            ' branch.
                            MessageBox.Show("Você executou essa movimentação!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)

                        End If

                    End If

                End If

            End With

        ElseIf istr_name_method.Trim.ToLower = Dwg_Clientes_Medidores_Pendentes.Name.Trim.ToLower Then

            ' In the meter list a row must pass verifica, a positive id, the dependency check on
            ' both meters, the in-use check by unit id and the phase-connection check. It then
            ' reaches Call_Form without any withdrawal dialog.
            With Dwg_Clientes_Medidores_Pendentes

                If .Rows.Count > 0 Then
                    If .SelectedRows.Count > 0 Then

                        ' In this list the row id is also used to query the unit view by `id` and
                        ' to check meter use. It is therefore handled as the consumer unit id.
                        dbl_Id = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id").Value.ToString(), 0)
                        ' This list carries the new and old meters in separate columns,
                        ' id_eq_medidor_new and id_eq_medidor_old.
                        lng_Id_Eq_Medidor = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_eq_medidor_new").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_eq_medidor_new").Value.ToString(), 0)
                        ' A non-numeric old-meter cell gives 0. That 0 is still passed to the
                        ' dependency check when the new meter returned no message.
                        lng_Id_Eq_Medidor_old = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_eq_medidor_old").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_eq_medidor_old").Value.ToString(), 0)

                        dbl_Id_seq_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_seq_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_seq_fatd").Value.ToString(), 0)
                        dbl_Id_os_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_os_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_os_fatd").Value.ToString(), 0)
                        int_Id_sub_os_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_sub_os_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_sub_os_fatd").Value.ToString(), 0)

                        ' The voltage-group type is taken from this grid. CLng converts it later
                        ' for the phase-connection check.
                        dbl_Id_tipo_grupo_tensao = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_tipo_grupo_tensao").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_tipo_grupo_tensao").Value.ToString(), 0)

                        ' The movement date is the reference date for both dependency checks
                        ' below.
                        dt_Dt_Movimento = IIf(IsDate(.SelectedRows.Item(0).Cells("dt_movimento").Value.ToString()) = True, .SelectedRows.Item(0).Cells("dt_movimento").Value.ToString(), Nothing)
                        bol_Verifica = .SelectedRows.Item(0).Cells("verifica").Value

                        If Not bol_Verifica Then

                            If dbl_Id > 0 Then

                                ' Both the new and the old meter are checked for dependent orders
                                ' on the movement date. The old meter is checked only when the new
                                ' one returned no message, so at most one message is shown.
                                str_Message = Get_Clients_Pending_Eq_Medidor_Dependent(lng_Id_Eq_Medidor, dt_Dt_Movimento)

                                If str_Message.Trim.Length = 0 Then
                                    ' str_Message is reused here, so an empty result for the old
                                    ' meter leaves the text empty and lets the row through.
                                    str_Message = Get_Clients_Pending_Eq_Medidor_Dependent(lng_Id_Eq_Medidor_old, dt_Dt_Movimento)
                                End If

                                If str_Message.Trim.Length = 0 Then

                                    ' The notable point comes from the unit view by the row id,
                                    ' while the voltage-group type comes from the grid row. Both
                                    ' feed the phase-connection check below.
                                    dbl_Id_Ponto_Notavel = Get_Value_Field_Table(Falcon_Dic.Clas_Objetos.CO_Column_Id_Ponto_Notavel, Falcon_Dic.Clas_Objetos.CO_View_Un_Consumidor, "`id` = " & dbl_Id, 0, Integracao.BD_Falcon, False, True)

                                    ' This overload checks the meter against the unit id rather
                                    ' than against zone, book and account.
                                    If Not IsValid_Meterage_In_Use(lng_Id_Eq_Medidor, CLng(dbl_Id)) Then

                                        ' Even when the meter is free, a phase-connection mismatch
                                        ' with the notable point and voltage group blocks the
                                        ' exchange.
                                        If Not IsValid_Meterage_Phase_Connection_Notable_Point(lng_Id_Eq_Medidor, dbl_Id_Ponto_Notavel, CLng(dbl_Id_tipo_grupo_tensao)) Then
                                            ' A phase mismatch is shown with the Error icon and
                                            ' ends the click before obj_Calls is filled.
                                            MessageBox.Show(Message_Eq_Meterage_Phase_Connection_Structure, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                                            Exit Sub
                                        End If

                                        ' This list opens no withdrawal dialog, so Id_Saida_Almox
                                        ' and Ds_Saida_Almox keep their initial 0 and empty
                                        ' string. Both the old and the new meter are passed, with
                                        ' Change_Eq_Meterage set.
                                        With obj_Calls

                                            ' Id carries the unit id, and the pending-client ids
                                            ' stay 0, unlike in the new-client list.
                                            .Id = dbl_Id
                                            .Criterion_Owner = "1 = 1"
                                            .Id_Aux = 0
                                            .Id_Clients_Pending = 0
                                            ' Every branch reads Id_Pat from Txt_Id_Pat in the
                                            ' same way, with non-numeric text giving 0.
                                            .Id_Pat = IIf(IsNumeric(Txt_Id_Pat.Text) = True, Txt_Id_Pat.Text, 0)
                                            ' Value_Aux and Client_New are fixed to False for this
                                            ' list and do not follow the news filter checkbox.
                                            .Value_Aux = False

                                            .Client_New = False
                                            .New_Connection = False

                                            .Protocol = dbl_Id_os_fatd
                                            .SubProtocol = int_Id_sub_os_fatd
                                            .Id_Sequencia_Os = dbl_Id_seq_fatd

                                            .Id_Pat_Det = 0
                                            .Id_Pat_Det_Old = 0

                                            .Id_Saida_Almox = dbl_Id_saida_almox
                                            .Ds_Saida_Almox = str_Ds_Saida_Almox

                                            ' The new meter is the one checked for use and phase
                                            ' connection. The old meter was checked only for
                                            ' dependent orders.
                                            .Id_Eq_Meterage_New = lng_Id_Eq_Medidor
                                            .Id_Eq_Meterage_Old = lng_Id_Eq_Medidor_old

                                            .Dt_Movimento = dt_Dt_Movimento
                                            ' The movement date also serves as the connection date
                                            ' for an exchange.
                                            .Dt_Conection = dt_Dt_Movimento

                                            .Change_Eq_Meterage = True

                                        End With

                                        ' Call_Form receives the same form and sender as in the
                                        ' other lists. Only the contents of obj_Calls differ.
                                        Call_Form(Me, sender, obj_Calls)

                                    Else
                                        ' The zlc lookup uses the new meter here, because that is
                                        ' the meter found in use.
                                        str_Nova_Zona = Get_Value_Field_Table("`zlc`", Falcon_Dic.Clas_Objetos.CO_View_Un_Consumidor, "`id_eq_medidor` = " & lng_Id_Eq_Medidor, "", Integracao.BD_Falcon, False, True)
                                        str_Nova_Zona = Format_Identifier_Unity_Consumer(str_Nova_Zona)

                                        MessageBox.Show(Message_Eq_Meterage_In_Use & IIf(str_Nova_Zona.Trim.Length > 0, vbNewLine & "Z.L.C: " & str_Nova_Zona, ""), Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Exit Sub
                                    End If

                                Else
                                    ' This message can come from the new meter's dependency check
                                    ' or, when that one was empty, from the old meter's.
                                    MessageBox.Show(str_Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    Exit Sub
                                End If

                            End If

                        Else
                            MessageBox.Show("Você executou essa movimentação!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)

                        End If

                    End If

                End If

            End With

        ElseIf istr_name_method.Trim.ToLower = Dwg_Clientes_Pendentes_Desativacao.Name.Trim.ToLower Then

            ' In the disconnection list a row must pass only verifica and a positive id before
            ' Frm_Movimento_Un_Consumidor_Dmv opens.
            With Dwg_Clientes_Pendentes_Desativacao

                If .Rows.Count > 0 Then
                    If .SelectedRows.Count > 0 Then

                        dbl_Id = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id").Value.ToString(), 0)

                        ' The row's current meter becomes Id_Eq_Meterage_Old. A non-numeric cell
                        ' gives 0.
                        lng_Id_Eq_Medidor = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_eq_medidor").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_eq_medidor").Value.ToString(), 0)

                        ' Only this list reads id_ramal_ligacao from the grid. A non-numeric value
                        ' gives 0.
                        lng_Id_Ramal_Ligacao = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_ramal_ligacao").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_ramal_ligacao").Value.ToString(), 0)
                        dbl_Id_seq_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_seq_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_seq_fatd").Value.ToString(), 0)
                        dbl_Id_os_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_os_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_os_fatd").Value.ToString(), 0)
                        int_Id_sub_os_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_sub_os_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_sub_os_fatd").Value.ToString(), 0)

                        ' The movement date reaches only Dt_Movimento, because Dt_Conection is not
                        ' set in this list.
                        dt_Dt_Movimento = IIf(IsDate(.SelectedRows.Item(0).Cells("dt_movimento").Value.ToString()) = True, .SelectedRows.Item(0).Cells("dt_movimento").Value.ToString(), Nothing)
                        bol_Verifica = .SelectedRows.Item(0).Cells("verifica").Value

                        ' Zone, book and account here only fill the Identifier fields, because
                        ' this list runs no meter check.
                        str_Zona = .SelectedRows.Item(0).Cells("zona").Value
                        str_Livro = .SelectedRows.Item(0).Cells("livro").Value
                        str_Conta = .SelectedRows.Item(0).Cells("conta").Value
                        str_Descricao = .SelectedRows.Item(0).Cells("descricao").Value.ToString

                        If Not bol_Verifica Then

                            If dbl_Id > 0 Then

                                ' A disconnection runs no meter or dependency check and asks for
                                ' no withdrawal. The row's meter and service drop are passed as
                                ' the old ones to be removed under the turn-off rule.
                                With obj_Calls
                                    ' Id and Id_Un_Consumer both receive the same row id.
                                    .Id = dbl_Id
                                    .Id_Eq_Meterage_Old = lng_Id_Eq_Medidor
                                    .Id_Call_Extension_Old = lng_Id_Ramal_Ligacao

                                    .Dt_Movimento = dt_Dt_Movimento

                                    .Id_Sequencia_Os = dbl_Id_seq_fatd
                                    .Protocol = dbl_Id_os_fatd
                                    .SubProtocol = int_Id_sub_os_fatd

                                    .Id_Pat = IIf(IsNumeric(Txt_Id_Pat.Text) = True, Txt_Id_Pat.Text, 0)
                                    ' Rule_Mov is set to the turn-off rule. Apart from this list,
                                    ' only the exchange list assigns Rule_Mov.
                                    .Rule_Mov = Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Un_Consumer_Turn_Off

                                    .Id_Un_Consumer = dbl_Id
                                    .Ds_Un_Consumer = str_Descricao

                                    .Identifier_Zone = str_Zona
                                    .Identifier_Book = str_Livro
                                    .Identifier_Account = str_Conta

                                End With

                                ' Opened modally and directly, not through Call_Form. Nothing is
                                ' read back after it closes.
                                With New Frm_Movimento_Un_Consumidor_Dmv(obj_Calls)
                                    .ShowDialog(Me)
                                End With

                            End If

                        Else
                            MessageBox.Show("Você executou essa movimentação!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If

                    End If

                End If

            End With

        ElseIf istr_name_method.Trim.ToLower = Dwg_Clientes_Pendentes_Ligacao.Name.Trim.ToLower Then

            ' In the connection list a row must pass, in order, verifica, a positive id, the
            ' in-use check, the dependency check on dt_ligacao, the turned-off unit checks when
            ' id_falcon is above zero, and the withdrawal dialog.
            With Dwg_Clientes_Pendentes_Ligacao

                If .Rows.Count > 0 Then
                    If .SelectedRows.Count > 0 Then

                        dbl_Id = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id").Value.ToString(), 0)
                        ' id_falcon decides whether the turned-off unit checks run. It also
                        ' decides how Id, Id_Aux, Id_Clients_Pending, Value_Aux and Client_New are
                        ' filled.
                        dbl_Id_Falcon = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_falcon").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_falcon").Value.ToString(), 0)

                        dbl_Id_seq_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_seq_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_seq_fatd").Value.ToString(), 0)
                        dbl_Id_os_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_os_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_os_fatd").Value.ToString(), 0)
                        int_Id_sub_os_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_sub_os_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_sub_os_fatd").Value.ToString(), 0)

                        dbl_Id_saida_almox = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_saida_almox").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_saida_almox").Value.ToString(), 0)
                        str_Ds_Saida_Almox = .SelectedRows.Item(0).Cells("ds_saida_almox").Value.ToString

                        str_Descricao = .SelectedRows.Item(0).Cells("descricao").Value.ToString

                        ' This meter always becomes Id_Eq_Meterage_New in this list, unlike the
                        ' new-client list, which needs an id_falcon above zero.
                        lng_Id_Eq_Medidor = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_eq_medidor").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_eq_medidor").Value.ToString(), 0)

                        dbl_Id_tipo_grupo_tensao = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_tipo_grupo_tensao").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_tipo_grupo_tensao").Value.ToString(), 0)
                        dt_Dt_Conecao = IIf(IsDate(.SelectedRows.Item(0).Cells("dt_conexao").Value.ToString()) = True, .SelectedRows.Item(0).Cells("dt_conexao").Value.ToString(), Nothing)
                        dt_Dt_Ligacao = IIf(IsDate(.SelectedRows.Item(0).Cells("dt_ligacao").Value.ToString()) = True, .SelectedRows.Item(0).Cells("dt_ligacao").Value.ToString(), Nothing)

                        bol_Verifica = .SelectedRows.Item(0).Cells("verifica").Value

                        str_Zona = .SelectedRows.Item(0).Cells("zona").Value
                        str_Livro = .SelectedRows.Item(0).Cells("livro").Value
                        str_Conta = .SelectedRows.Item(0).Cells("conta").Value

                        If Not bol_Verifica Then

                            If dbl_Id > 0 Then

                                ' This is the same zone, book and account in-use check as in the
                                ' new-client list, and it runs before any dependency lookup.
                                If Not IsValid_Meterage_In_Use(lng_Id_Eq_Medidor, str_Zona, str_Livro, str_Conta) Then

                                    ' A connection checks dependencies against dt_ligacao, not
                                    ' against dt_conexao as the new-connection list does.
                                    str_Message = Get_Clients_Pending_Eq_Medidor_Dependent(lng_Id_Eq_Medidor, dt_Dt_Ligacao)

                                    ' An id_falcon above zero means the row refers to an existing
                                    ' unit. Before it can be connected again, that unit must be in
                                    ' the turn-off situation and position and must hold neither a
                                    ' service drop nor a meter. A zero id_falcon skips all of
                                    ' these checks.
                                    If dbl_Id_Falcon > 0 Then
                                        If str_Message.Trim.Length = 0 Then

                                            ' This check runs only when the dependency check
                                            ' returned no message, so the user sees one cause at a
                                            ' time. A failed situation check replaces the message
                                            ' with the situation and position rule texts.
                                            If Not IsValid_Unity_Consumer_Situation_Position_Turn_Off(dbl_Id_Falcon) Then
                                                ' Example: a failed situation check gives two lines,
                                                ' the situation rule text and then the position rule
                                                ' text, without the disconnected-unit line that the
                                                ' Else path adds.
                                                str_Message = Message_Rule_Unity_Consumer_Situation(Id_Un_Consumer_Situation_Turn_Off) & vbNewLine & _
                                                              Message_Rule_Unity_Consumer_Position(Id_Un_Consumer_Position_In_Turn_Off)
                                            Else
                                                ' A True result adds the service-drop message, and
                                                ' the meter check below can add a second line.
                                                ' Either one makes the whole message start with the
                                                ' disconnected-unit line. For example, both checks
                                                ' True give three lines: the disconnected-unit line,
                                                ' the service-drop text and the meter text.
                                                If IsValid_Unity_Consumer_Call_Extension(dbl_Id_Falcon) = True Then
                                                    ' str_Message is empty on entry to this path, so the
                                                    ' IIf adds no line break before the first text.
                                                    str_Message &= IIf(str_Message.Trim.Length > 0, vbNewLine, "") & Message_Unity_Consumer_Call_Extension
                                                End If

                                                If IsValid_Unity_Consumer_Eq_Meterage(dbl_Id_Falcon) = True Then
                                                    str_Message &= IIf(str_Message.Trim.Length > 0, vbNewLine, "") & Message_Unity_Consumer_Eq_Meterage
                                                End If

                                                ' The disconnected-unit prefix is added once, after
                                                ' both checks, and only in this Else path.
                                                If str_Message.Trim.Length > 0 Then
                                                    str_Message = "A unidade consumidora está desligada" & vbNewLine & str_Message
                                                End If
                                            End If

                                        End If
                                    End If

                                    ' With id_falcon at zero, this test sees only the result of
                                    ' the dependency check.
                                    If str_Message.Trim.Length = 0 Then

                                        ' The dialog is seeded with the row's withdrawal, and an
                                        ' answer other than OK stops the click, exactly as in the
                                        ' new-client list.
                                        frm_Saida_Almox = New Falcon_Sys.Frm_Seleciona_Saida_Almox(dbl_Id_os_fatd, int_Id_sub_os_fatd, dbl_Id_seq_fatd, dbl_Id_saida_almox, str_Ds_Saida_Almox)

                                        Dim dlg_Saida_Almox As Windows.Forms.DialogResult = frm_Saida_Almox.ShowDialog(Me)
                                        frm_Saida_Almox.Dispose()

                                        If dlg_Saida_Almox = Windows.Forms.DialogResult.OK Then
                                            dbl_Id_saida_almox = IIf(IsNumeric(Txt_Id_Saida_Almox.Text) = True, Txt_Id_Saida_Almox.Text, 0)
                                            str_Ds_Saida_Almox = Txt_Ds_Saida_Almox.Text.Trim
                                        Else
                                            MessageBox.Show("Você não informou ou confirmou a requisição do almoxarifado!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                            Exit Sub
                                        End If


                                        With obj_Calls
                                            ' Id takes id_falcon, so a new client is passed with
                                            ' Id 0.
                                            .Id = dbl_Id_Falcon
                                            .Criterion_Owner = "1 = 1"
                                            ' With id_falcon zero, the pending row id goes into
                                            ' Id_Aux and Id_Clients_Pending and the call is
                                            ' flagged as a new client. With an existing unit, both
                                            ' are 0 and Id carries the unit.
                                            .Id_Aux = IIf(dbl_Id_Falcon = 0, dbl_Id, 0)

                                            .Id_Clients_Pending = IIf(dbl_Id_Falcon = 0, dbl_Id, 0)
                                            .Id_Pat = IIf(IsNumeric(Txt_Id_Pat.Text) = True, Txt_Id_Pat.Text, 0)
                                            ' Value_Aux follows id_falcon here, not the news
                                            ' filter checkbox as in the new-client list.
                                            .Value_Aux = IIf(dbl_Id_Falcon = 0, True, False)

                                            .Client_New = IIf(dbl_Id_Falcon = 0, True, False)
                                            ' New_Connection is True only in this list.
                                            .New_Connection = True

                                            .Protocol = dbl_Id_os_fatd
                                            .SubProtocol = int_Id_sub_os_fatd
                                            .Id_Sequencia_Os = dbl_Id_seq_fatd

                                            .Id_Pat_Det = 0
                                            .Id_Pat_Det_Old = 0

                                            .Id_Saida_Almox = dbl_Id_saida_almox
                                            .Ds_Saida_Almox = str_Ds_Saida_Almox

                                            .Id_Eq_Meterage_New = lng_Id_Eq_Medidor

                                            ' The turn-on situation and position are set whether
                                            ' the unit is new or already exists.
                                            .Id_Situation_Table = Id_Un_Consumer_Situation_Turn_On
                                            .Id_Position_Table = Id_Un_Consumer_Position_In_Turn_On

                                            ' The connection date dt_ligacao serves as both the
                                            ' movement date and the new connection date, while
                                            ' Dt_Conection keeps dt_conexao.
                                            .Dt_Movimento = dt_Dt_Ligacao
                                            .Dt_Conection = dt_Dt_Conecao
                                            .Dt_New_Conection = dt_Dt_Ligacao

                                            .Change_Eq_Meterage = False
                                            .Ds_Un_Consumer = str_Descricao

                                        End With

                                        Call_Form(Me, sender, obj_Calls)

                                    Else
                                        ' This shows either the dependency text or the turned-off
                                        ' unit messages built above.
                                        MessageBox.Show(str_Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                        Exit Sub
                                    End If

                                Else

                                    ' The in-use message is built here the same way as in the
                                    ' other lists, from the formatted zlc of the unit holding the
                                    ' meter.
                                    str_Nova_Zona = Get_Value_Field_Table("`zlc`", Falcon_Dic.Clas_Objetos.CO_View_Un_Consumidor, "`id_eq_medidor` = " & lng_Id_Eq_Medidor, "", Integracao.BD_Falcon, False, True)
                                    str_Nova_Zona = Format_Identifier_Unity_Consumer(str_Nova_Zona)

                                    MessageBox.Show(Message_Eq_Meterage_In_Use & IIf(str_Nova_Zona.Trim.Length > 0, vbNewLine & "Z.L.C: " & str_Nova_Zona, ""), Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Exit Sub

                                End If

                            End If

                        Else
                            MessageBox.Show("Você executou essa movimentação!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If

                    End If

                End If

            End With

        ElseIf istr_name_method.Trim.ToLower = Dwg_Clientes_Pendentes_Troca.Name.Trim.ToLower Then

            ' In the exchange list a row must pass verifica, a positive id and the in-use check.
            ' The sub-class code then fills either the remove or the install fields, and the
            ' install path can still refuse on phase connection.
            With Dwg_Clientes_Pendentes_Troca

                If .Rows.Count > 0 Then
                    If .SelectedRows.Count > 0 Then

                        ' The row id serves as the unit id. It becomes Id and Id_Un_Consumer and
                        ' is the key for the unit-view lookups.
                        dbl_Id = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id").Value.ToString(), 0)
                        str_Zona = .SelectedRows.Item(0).Cells("zona").Value
                        str_Livro = .SelectedRows.Item(0).Cells("livro").Value
                        str_Conta = .SelectedRows.Item(0).Cells("conta").Value
                        str_Descricao = .SelectedRows.Item(0).Cells("descricao").Value.ToString

                        lng_Id_Eq_Medidor = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_eq_medidor").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_eq_medidor").Value.ToString(), 0)
                        ' The meter acronym and description go to the Old fields for "30.12.06"
                        ' and to the New fields for "30.12.07".
                        str_Sg_Eq_Medidor = .SelectedRows.Item(0).Cells("sg_eq_medidor").Value.ToString
                        str_Ds_Eq_Medidor = .SelectedRows.Item(0).Cells("ds_eq_medidor").Value.ToString

                        dbl_Id_seq_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_seq_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_seq_fatd").Value.ToString(), 0)
                        ' Only this list reads id_seq_sub_fatd, which is passed as
                        ' Id_Sub_Sequencia_Os.
                        dbl_Id_seq_sub_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_seq_sub_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_seq_sub_fatd").Value.ToString(), 0)
                        dbl_Id_os_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_os_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_os_fatd").Value.ToString(), 0)
                        int_Id_sub_os_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_sub_os_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_sub_os_fatd").Value.ToString(), 0)

                        ' The class codes stay strings. The sub-class is compared with the
                        ' literals exactly and without trimming, so a value with surrounding
                        ' spaces matches neither code.
                        str_Os_Id_class_comercial = .SelectedRows.Item(0).Cells("os_id_class_comercial").Value.ToString
                        str_Os_Id_class_comercial_sub = .SelectedRows.Item(0).Cells("os_id_class_comercial_sub").Value.ToString
                        str_Os_Ds_class_comercial = .SelectedRows.Item(0).Cells("os_ds_class_comercial").Value.ToString
                        str_Os_Ds_class_comercial_sub = .SelectedRows.Item(0).Cells("os_ds_class_comercial_sub").Value.ToString

                        dt_Dt_Movimento = IIf(IsDate(.SelectedRows.Item(0).Cells("dt_movimento").Value.ToString()) = True, .SelectedRows.Item(0).Cells("dt_movimento").Value.ToString(), Nothing)

                        ' The region and measurement-pattern values go into obj_Calls unchanged,
                        ' each with its acronym and description.
                        int_Id_regiao = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_regiao").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_regiao").Value.ToString(), 0)

                        str_Sg_regiao = .SelectedRows.Item(0).Cells("sg_regiao").Value.ToString
                        str_Ds_regiao = .SelectedRows.Item(0).Cells("ds_regiao").Value.ToString

                        int_Id_tipo_padrao_medicao = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_tipo_padrao_medicao").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_tipo_padrao_medicao").Value.ToString(), 0)

                        str_Sg_tipo_padrao_medicao = .SelectedRows.Item(0).Cells("sg_tipo_padrao_medicao").Value.ToString
                        str_Ds_tipo_padrao_medicao = .SelectedRows.Item(0).Cells("ds_tipo_padrao_medicao").Value.ToString

                        bol_Verifica = .SelectedRows.Item(0).Cells("verifica").Value

                        If Not bol_Verifica Then

                            If dbl_Id > 0 Then

                                ' Here a meter in use is the only early refusal. The
                                ' phase-connection check for an install runs inside the obj_Calls
                                ' block and only sets str_Message. All fields are therefore filled
                                ' before the decision to open the screen.
                                If IsValid_Meterage_In_Use(lng_Id_Eq_Medidor, str_Zona, str_Livro, str_Conta) = True Then

                                    ' In this list the in-use test is written as = True rather
                                    ' than Not. The refusal therefore sits inside the If, and the
                                    ' normal path continues after it.
                                    str_Nova_Zona = Get_Value_Field_Table("`zlc`", Falcon_Dic.Clas_Objetos.CO_View_Un_Consumidor, "`id_eq_medidor` = " & lng_Id_Eq_Medidor, "", Integracao.BD_Falcon, False, True)
                                    str_Nova_Zona = Format_Identifier_Unity_Consumer(str_Nova_Zona)

                                    MessageBox.Show(Message_Eq_Meterage_In_Use & IIf(str_Nova_Zona.Trim.Length > 0, vbNewLine & "Z.L.C: " & str_Nova_Zona, ""), Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Exit Sub
                                End If

                                With obj_Calls

                                    .Id = dbl_Id
                                    .Id_Aux = 0
                                    .Criterion_Owner = "1 = 1"

                                    .Id_Clients_Pending = 0
                                    .Id_Pat = IIf(IsNumeric(Txt_Id_Pat.Text) = True, Txt_Id_Pat.Text, 0)

                                    ' Ds_Pat is filled from Txt_Ds_Pat only in this list.
                                    .Ds_Pat = Txt_Ds_Pat.Text

                                    .Value_Aux = False

                                    .Client_New = False
                                    .New_Connection = False

                                    .Protocol = dbl_Id_os_fatd
                                    .SubProtocol = int_Id_sub_os_fatd
                                    .Id_Sequencia_Os = dbl_Id_seq_fatd
                                    .Id_Sub_Sequencia_Os = dbl_Id_seq_sub_fatd

                                    .Id_Class_Comercial = str_Os_Id_class_comercial
                                    .Ds_Class_Comercial = str_Os_Ds_class_comercial

                                    .Id_Class_Comercial_Sub = str_Os_Id_class_comercial_sub
                                    .Ds_Class_Comercial_Sub = str_Os_Ds_class_comercial_sub

                                    .Id_Pat_Det = 0
                                    .Id_Pat_Det_Old = 0

                                    ' This list opens no withdrawal dialog. Both withdrawal fields
                                    ' are set from constants, not from the grid.
                                    .Id_Saida_Almox = 0
                                    .Ds_Saida_Almox = 0

                                    ' The movement date and the connection date are the same
                                    ' dt_movimento value.
                                    .Dt_Movimento = dt_Dt_Movimento
                                    .Dt_Conection = dt_Dt_Movimento

                                    .Change_Eq_Meterage = True

                                    .Id_Un_Consumer = dbl_Id
                                    .Ds_Un_Consumer = str_Descricao

                                    ' The Identifier fields receive zone, book and account exactly
                                    ' as read from the grid.
                                    .Identifier_Zone = str_Zona
                                    .Identifier_Book = str_Livro
                                    .Identifier_Account = str_Conta

                                    .Id_Type_Default_Meterage = int_Id_tipo_padrao_medicao
                                    .Sg_Type_Default_Meterage = str_Sg_tipo_padrao_medicao
                                    .Ds_Type_Default_Meterage = str_Ds_tipo_padrao_medicao

                                    .Id_Region = int_Id_regiao
                                    .Sg_Region = str_Sg_regiao
                                    .Ds_Region = str_Ds_regiao

                                    ' The sub-class code decides between two sets of fields.
                                    ' "30.12.06" fills the old-meter fields, turn-off status and
                                    ' the remove rule. "30.12.07" fills the new-meter fields,
                                    ' turn-on status and the install rule. A code matching neither
                                    ' leaves the meter, status and rule fields unset, and because
                                    ' str_Message stays empty the screen still opens.
                                    If str_Os_Id_class_comercial_sub = "30.12.06" Then

                                        ' For "30.12.06" the row's meter is recorded in the
                                        ' old-meter fields, and the new-meter fields are not
                                        ' assigned.
                                        .Id_Eq_Meterage_Old = lng_Id_Eq_Medidor
                                        .Sg_Eq_Meterage_Old = str_Sg_Eq_Medidor
                                        .Ds_Eq_Meterage_Old = str_Ds_Eq_Medidor

                                        .Id_Situation_Table = Id_Un_Consumer_Situation_Turn_Off
                                        .Id_Position_Table = Id_Un_Consumer_Position_In_Turn_Off

                                        .Rule_Mov = Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Eq_Remove

                                        ' Id_Call_Extension_Old must be assigned before the next
                                        ' two lines, which look up its acronym and description by
                                        ' that id.
                                        .Id_Call_Extension_Old = Get_Value_Field_Table(Falcon_Dic.Clas_Objetos.CO_Column_Id_Ramal_Ligacao, Falcon_Dic.Clas_Objetos.CO_View_Un_Consumidor, "`id` = " & dbl_Id, 0, Integracao.BD_Falcon, False, True)
                                        ' Both lookups use the id just assigned; for example,
                                        ' Id_Call_Extension_Old 88 gives the criterion "`id` = 88"
                                        ' against the service-drop table.
                                        .Sg_Call_Extension_Old = Get_Value_Field_Table("`sigla`", Falcon_Dic.Clas_Objetos.CO_Table_Ramal_Ligacao, "`id` = " & .Id_Call_Extension_Old, 0, Integracao.BD_Falcon, False, True)
                                        .Ds_Call_Extension_Old = Get_Value_Field_Table("`descricao`", Falcon_Dic.Clas_Objetos.CO_Table_Ramal_Ligacao, "`id` = " & .Id_Call_Extension_Old, 0, Integracao.BD_Falcon, False, True)

                                    ElseIf str_Os_Id_class_comercial_sub = "30.12.07" Then

                                        ' The notable point and voltage-group type are read from
                                        ' the unit view by id, because this grid reads neither
                                        ' column.
                                        dbl_Id_Ponto_Notavel = Get_Value_Field_Table(Falcon_Dic.Clas_Objetos.CO_Column_Id_Ponto_Notavel, Falcon_Dic.Clas_Objetos.CO_View_Un_Consumidor, "`id` = " & dbl_Id, 0, Integracao.BD_Falcon, False, True)
                                        dbl_Id_tipo_grupo_tensao = Get_Value_Field_Table(Falcon_Dic.Clas_Objetos.CO_Column_Id_Tipo_Grupo_Tensao, Falcon_Dic.Clas_Objetos.CO_View_Un_Consumidor, "`id` = " & dbl_Id, 0, Integracao.BD_Falcon, False, True)

                                        ' A mismatch only sets str_Message here. The check below
                                        ' then shows it instead of opening the screen.
                                        If Not IsValid_Meterage_Phase_Connection_Notable_Point(lng_Id_Eq_Medidor, dbl_Id_Ponto_Notavel, CLng(dbl_Id_tipo_grupo_tensao)) Then
                                            str_Message = Message_Eq_Meterage_Phase_Connection_Structure
                                        End If

                                        ' The new-meter fields are filled even when the phase
                                        ' check has set str_Message. In that case the screen
                                        ' simply does not open.
                                        .Id_Eq_Meterage_New = lng_Id_Eq_Medidor
                                        .Sg_Eq_Meterage_New = str_Sg_Eq_Medidor
                                        .Ds_Eq_Meterage_New = str_Ds_Eq_Medidor

                                        .Id_Situation_Table = Id_Un_Consumer_Situation_Turn_On
                                        .Id_Position_Table = Id_Un_Consumer_Position_In_Turn_On

                                        .Rule_Mov = Falcon_Dic.Clas_Objetos.CO_Rule_Mov_Eq_Install

                                        ' In the install path the new service-drop fields are
                                        ' cleared to 0 and empty text.
                                        .Id_Call_Extension_New = 0
                                        .Sg_Call_Extension_New = ""
                                        .Ds_Call_Extension_New = ""

                                    End If

                                End With

                                ' Unlike the other lists, this screen is shown modeless with Show,
                                ' so the click returns while the screen stays open.
                                If str_Message.Trim.Length = 0 Then

                                    With New Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv(obj_Calls)
                                        .Show(Me)
                                    End With

                                Else
                                    ' A phase mismatch is shown here with the Information icon,
                                    ' while the meter list shows the same text with Error.
                                    MessageBox.Show(str_Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                End If

                            End If

                        Else
                            MessageBox.Show("Você executou essa movimentação!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If

                    End If

                End If

            End With

        ElseIf istr_name_method.Trim.ToLower = Dwg_Clientes_Pendentes_Outros.Name.Trim.ToLower Then

            ' In this list the row id becomes Id, the row's meter becomes Id_Eq_Meterage_New, and
            ' the turn-on situation and position are set.
            With Dwg_Clientes_Pendentes_Outros

                If .Rows.Count > 0 Then
                    If .SelectedRows.Count > 0 Then

                        dbl_Id = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id").Value.ToString(), 0)
                        str_Descricao = .SelectedRows.Item(0).Cells("descricao").Value.ToString

                        lng_Id_Eq_Medidor = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_eq_medidor").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_eq_medidor").Value.ToString(), 0)

                        dbl_Id_seq_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_seq_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_seq_fatd").Value.ToString(), 0)
                        dbl_Id_os_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_os_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_os_fatd").Value.ToString(), 0)
                        int_Id_sub_os_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_sub_os_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_sub_os_fatd").Value.ToString(), 0)

                        dbl_Id_saida_almox = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_saida_almox").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_saida_almox").Value.ToString(), 0)
                        str_Ds_Saida_Almox = .SelectedRows.Item(0).Cells("ds_saida_almox").Value.ToString

                        ' dt_movimento supplies both Dt_Movimento and Dt_Conection in this list.
                        dt_Dt_Movimento = IIf(IsDate(.SelectedRows.Item(0).Cells("dt_movimento").Value.ToString()) = True, .SelectedRows.Item(0).Cells("dt_movimento").Value.ToString(), Nothing)
                        bol_Verifica = .SelectedRows.Item(0).Cells("verifica").Value

                        str_Zona = .SelectedRows.Item(0).Cells("zona").Value
                        str_Livro = .SelectedRows.Item(0).Cells("livro").Value
                        str_Conta = .SelectedRows.Item(0).Cells("conta").Value

                        If Not bol_Verifica Then

                            If dbl_Id > 0 Then

                                ' This list checks meter use but not dependent orders before
                                ' asking for the withdrawal.
                                If Not IsValid_Meterage_In_Use(lng_Id_Eq_Medidor, str_Zona, str_Livro, str_Conta) Then

                                    ' The withdrawal dialog follows the same rule here as in the
                                    ' new-client list: OK continues and any other result stops the
                                    ' click.
                                    frm_Saida_Almox = New Falcon_Sys.Frm_Seleciona_Saida_Almox(dbl_Id_os_fatd, int_Id_sub_os_fatd, dbl_Id_seq_fatd, dbl_Id_saida_almox, str_Ds_Saida_Almox)

                                    Dim dlg_Saida_Almox As Windows.Forms.DialogResult = frm_Saida_Almox.ShowDialog(Me)
                                    frm_Saida_Almox.Dispose()

                                    If dlg_Saida_Almox = Windows.Forms.DialogResult.OK Then
                                        dbl_Id_saida_almox = IIf(IsNumeric(Txt_Id_Saida_Almox.Text) = True, Txt_Id_Saida_Almox.Text, 0)
                                        str_Ds_Saida_Almox = Txt_Ds_Saida_Almox.Text.Trim
                                    Else
                                        MessageBox.Show("Você não informou ou confirmou a requisição do almoxarifado!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                        Exit Sub
                                    End If

                                    With obj_Calls

                                        .Id = dbl_Id
                                        .Id_Aux = 0
                                        .Criterion_Owner = "1 = 1"
                                        .Id_Clients_Pending = 0
                                        .Id_Pat = IIf(IsNumeric(Txt_Id_Pat.Text) = True, Txt_Id_Pat.Text, 0)
                                        .Value_Aux = False

                                        .Client_New = False
                                        .New_Connection = False

                                        .Protocol = dbl_Id_os_fatd
                                        .SubProtocol = int_Id_sub_os_fatd
                                        .Id_Sequencia_Os = dbl_Id_seq_fatd

                                        .Id_Pat_Det = 0
                                        .Id_Pat_Det_Old = 0

                                        .Id_Saida_Almox = dbl_Id_saida_almox
                                        .Ds_Saida_Almox = str_Ds_Saida_Almox

                                        .Id_Eq_Meterage_New = lng_Id_Eq_Medidor

                                        .Id_Situation_Table = Id_Un_Consumer_Situation_Turn_On
                                        .Id_Position_Table = Id_Un_Consumer_Position_In_Turn_On

                                        .Dt_Movimento = dt_Dt_Movimento
                                        .Dt_Conection = dt_Dt_Movimento

                                        ' Change_Eq_Meterage is set for this list even though only
                                        ' the new meter is passed.
                                        .Change_Eq_Meterage = True

                                        .Ds_Un_Consumer = str_Descricao

                                    End With

                                    Call_Form(Me, sender, obj_Calls)

                                Else

                                    ' The in-use refusal here names the unit holding the meter,
                                    ' exactly as in the other lists.
                                    str_Nova_Zona = Get_Value_Field_Table("`zlc`", Falcon_Dic.Clas_Objetos.CO_View_Un_Consumidor, "`id_eq_medidor` = " & lng_Id_Eq_Medidor, "", Integracao.BD_Falcon, False, True)
                                    str_Nova_Zona = Format_Identifier_Unity_Consumer(str_Nova_Zona)

                                    MessageBox.Show(Message_Eq_Meterage_In_Use & IIf(str_Nova_Zona.Trim.Length > 0, vbNewLine & "Z.L.C: " & str_Nova_Zona, ""), Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Exit Sub
                                End If

                            End If

                        Else
                            MessageBox.Show("Você executou essa movimentação!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If

                    End If

                End If

            End With


        ElseIf istr_name_method.Trim.ToLower = Dwg_Clientes_Ramal_Pendentes.Name.Trim.ToLower Then

            ' In the service-drop list a row must pass verifica, a positive id and the withdrawal
            ' dialog before Call_Form receives obj_Calls.
            With Dwg_Clientes_Ramal_Pendentes

                If .Rows.Count > 0 Then
                    If .SelectedRows.Count > 0 Then

                        dbl_Id = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id").Value.ToString(), 0)
                        str_Descricao = .SelectedRows.Item(0).Cells("descricao").Value.ToString

                        lng_Id_Eq_Medidor = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_eq_medidor").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_eq_medidor").Value.ToString(), 0)

                        dbl_Id_seq_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_seq_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_seq_fatd").Value.ToString(), 0)
                        dbl_Id_os_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_os_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_os_fatd").Value.ToString(), 0)
                        int_Id_sub_os_fatd = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_sub_os_fatd").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_sub_os_fatd").Value.ToString(), 0)

                        dbl_Id_saida_almox = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_saida_almox").Value.ToString()) = True, .SelectedRows.Item(0).Cells("id_saida_almox").Value.ToString(), 0)
                        str_Ds_Saida_Almox = .SelectedRows.Item(0).Cells("ds_saida_almox").Value.ToString

                        dt_Dt_Movimento = IIf(IsDate(.SelectedRows.Item(0).Cells("dt_movimento").Value.ToString()) = True, .SelectedRows.Item(0).Cells("dt_movimento").Value.ToString(), Nothing)

                        bol_Verifica = .SelectedRows.Item(0).Cells("verifica").Value

                        str_Zona = .SelectedRows.Item(0).Cells("zona").Value
                        str_Livro = .SelectedRows.Item(0).Cells("livro").Value
                        str_Conta = .SelectedRows.Item(0).Cells("conta").Value

                        If Not bol_Verifica Then

                            If dbl_Id > 0 Then

                                ' The service-drop list runs no meter checks. Id_Eq_Meterage_New
                                ' is 0, and Change_Call_Extension marks the movement as a
                                ' service-drop change.
                                frm_Saida_Almox = New Falcon_Sys.Frm_Seleciona_Saida_Almox(dbl_Id_os_fatd, int_Id_sub_os_fatd, dbl_Id_seq_fatd, dbl_Id_saida_almox, str_Ds_Saida_Almox)

                                Dim dlg_Saida_Almox As Windows.Forms.DialogResult = frm_Saida_Almox.ShowDialog(Me)
                                frm_Saida_Almox.Dispose()

                                If dlg_Saida_Almox = Windows.Forms.DialogResult.OK Then
                                    dbl_Id_saida_almox = IIf(IsNumeric(Txt_Id_Saida_Almox.Text) = True, Txt_Id_Saida_Almox.Text, 0)
                                    str_Ds_Saida_Almox = Txt_Ds_Saida_Almox.Text.Trim
                                Else
                                    MessageBox.Show("Você não informou ou confirmou a requisição do almoxarifado!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    Exit Sub
                                End If

                                With obj_Calls

                                    .Id = dbl_Id
                                    .Id_Aux = 0
                                    .Criterion_Owner = "1 = 1"
                                    .Id_Clients_Pending = 0
                                    .Id_Pat = IIf(IsNumeric(Txt_Id_Pat.Text) = True, Txt_Id_Pat.Text, 0)

                                    .Value_Aux = False

                                    .Client_New = False
                                    .New_Connection = False

                                    .Protocol = dbl_Id_os_fatd
                                    .SubProtocol = int_Id_sub_os_fatd
                                    .Id_Sequencia_Os = dbl_Id_seq_fatd

                                    .Id_Pat_Det = 0
                                    .Id_Pat_Det_Old = 0

                                    .Id_Saida_Almox = dbl_Id_saida_almox
                                    .Ds_Saida_Almox = str_Ds_Saida_Almox

                                    .Id_Eq_Meterage_New = 0

                                    ' The turn-on situation and position are set here as well, as
                                    ' in the other lists that use Call_Form.
                                    .Id_Situation_Table = Id_Un_Consumer_Situation_Turn_On
                                    .Id_Position_Table = Id_Un_Consumer_Position_In_Turn_On

                                    ' As in the other and exchange lists, dt_movimento supplies
                                    ' both the movement date and the connection date.
                                    .Dt_Movimento = dt_Dt_Movimento
                                    .Dt_Conection = dt_Dt_Movimento

                                    .Change_Eq_Meterage = False
                                    .Ds_Un_Consumer = str_Descricao

                                    .Change_Call_Extension = True

                                End With

                                Call_Form(Me, sender, obj_Calls)


                            End If

                        Else
                            MessageBox.Show("Você executou essa movimentação!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If

                    End If

                End If

            End With

        End If

    End Sub

#End Region 'Tsb_Un_Consumidor

#End Region 'Tsp_Barra_Opcoes

#End Region 'Private

#End Region 'Métodos

End Class
