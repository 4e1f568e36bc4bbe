Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel.Mod_Base_Relatorio
Imports Falcon_Sys.Frm_Action_DataGridView
Imports Falcon_Sys.Frm_Reorder_DataGridView
Imports Falcon_Sys.Frm_Filters_DataGridView

Imports ADODB
Imports System.Windows.Forms
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Sys

Partial Public Class Frm_Cadastro_Clientes_Pendentes
    Inherits System.Windows.Forms.Form

    'Agrupamento de regras de negócios

    ''' <summary>
    ''' Método para localizar as sub_tabelas
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Works only on the deactivation grid. It reads the id, meter equivalent, connection branch
    ''' and movement date from the one selected row, looks up the consumer's current situation, and
    ''' asks for confirmation only when that situation is the "turned on" one. It then calls
    ''' Upd_Clients_Pending_Disable with those four values.
    ''' </summary>
    Private Sub Tsddb_Desativacao_Tsmi_Desativacao_Executada_Click(sender As Object, e As EventArgs) Handles Tsddb_Desativacao_Tsmi_Desativacao_Executada.Click
        Dim dbl_Id As Double = 0            'variável de controle do Id
        Dim lng_Eq_Medidor As Long = 0      'Variável com equivalente de medidor
        Dim lng_Rl As Long = 0              'Variável que controla ramal da ligação
        Dim dtm_Dt_Movimentação As Date = Nothing   'variável de data
        Dim bln_Continue_Disable As Boolean = True  'variável que vai controlar a continuação ou não da baixa
        Dim lng_Situation As Long = 0       'Variável que receberá a situação do consumidor

        With Dwg_Clientes_Pendentes_Desativacao
            If .SelectedRows.Count = 1 Then                                     'Somente se o usuário selecionou apenas 1 linha
                ' IIf evaluates both branches and returns an Object, which is then converted to
                ' Double. A cell text of "15" gives 15. Empty or non-numeric text, such as a
                ' DBNull cell whose ToString is "", gives 0.
                dbl_Id = IIf(IsNumeric(.SelectedRows(0).Cells("id").Value.ToString), .SelectedRows(0).Cells("id").Value.ToString, 0)
                ' Going through CDbl before CLng accepts decimal text. CLng then rounds half to
                ' even, so "12.6" gives 13 and "12.5" gives 12. Non-numeric text gives 0, and the
                ' same applies to the branch id below.
                lng_Eq_Medidor = CLng(CDbl(IIf(IsNumeric(.SelectedRows(0).Cells("id_eq_medidor").Value.ToString), .SelectedRows(0).Cells("id_eq_medidor").Value.ToString, 0)))
                lng_Rl = CLng(CDbl(IIf(IsNumeric(.SelectedRows(0).Cells("id_ramal_ligacao").Value.ToString), .SelectedRows(0).Cells("id_ramal_ligacao").Value.ToString, 0)))
                ' When the text is not a valid date, Nothing is assigned, so the variable holds
                ' the Date default value rather than an empty marker.
                dtm_Dt_Movimentação = IIf(IsDate(.SelectedRows(0).Cells("dt_movimento").Value.ToString), .SelectedRows(0).Cells("dt_movimento").Value.ToString, Nothing)
                ' The situation is looked up by the pending row's id, not by the meter or branch
                ' id.
                lng_Situation = Get_Un_Consumer_Situation(dbl_Id)

                ' Any other situation skips the prompt, and bln_Continue_Disable keeps its initial
                ' True, so the write goes ahead without asking.
                If lng_Situation = Id_Un_Consumer_Situation_Turn_On Then        'Se ela está ligada, pergunto se deseja realmente baixar 
                    ' Button2 is the default, so pressing Enter answers No and cancels the write.
                    bln_Continue_Disable = MessageBox.Show("Este consumidor está ligado, deseja baixar essa linha mesmo assim?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes
                End If


                If bln_Continue_Disable Then
                    ' Reached for every situation except a "turned on" consumer whose prompt the
                    ' user answered No.
                    Upd_Clients_Pending_Disable(dbl_Id, lng_Eq_Medidor, lng_Rl, dtm_Dt_Movimentação)                        'Faço a baixa desse id na pendência
                    MessageBox.Show("Baixa efetuada", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                ' Shown whenever the selection is not exactly one row, so selecting several rows
                ' also ends here.
                MessageBox.Show("Você precisa selecionar uma linha para baixar!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End With
    End Sub

    ''' <summary>
    ''' The meter, change, others and branch tabs all share Upd_Pending_Executed. Each handler
    ''' passes its own grid, and the table to update is derived from that grid's name.
    ''' </summary>
    Private Sub Tsddb_Medidor_Tsmi_Medidor_Executada_Click(sender As Object, e As EventArgs) Handles Tsddb_Medidor_Tsmi_Medidor_Executada.Click
        Call Upd_Pending_Executed(Dwg_Clientes_Medidores_Pendentes)
    End Sub

    Private Sub Tsddb_Troca_Tsmi_Troca_Executada_Click(sender As Object, e As EventArgs) Handles Tsddb_Troca_Tsmi_Troca_Executada.Click
        Call Upd_Pending_Executed(Dwg_Clientes_Pendentes_Troca)
    End Sub

    Private Sub Tsddb_Outros_Tsmi_Outros_Executada_Click(sender As Object, e As EventArgs) Handles Tsddb_Outros_Tsmi_Outros_Executada.Click
        Call Upd_Pending_Executed(Dwg_Clientes_Pendentes_Outros)
    End Sub

    Private Sub Tsddb_Ramal_Tsmi_Ramal_Executada_Click(sender As Object, e As EventArgs) Handles Tsddb_Ramal_Tsmi_Ramal_Executada.Click
        Call Upd_Pending_Executed(Dwg_Clientes_Ramal_Pendentes)
    End Sub

    ''' <summary>
    ''' Executada de uma aba: com uma linha selecionada, baixa essa pendência na tabela da grade.
    ''' </summary>
    Private Sub Upd_Pending_Executed(ByVal DataGridView_Owner As DataGridView)
        With DataGridView_Owner
            If .SelectedRows.Count = 1 Then                                     'Somente se o usuário selecionou apenas 1 linha
                ' Backticks are stripped from the database name and re-added, so the name is
                ' quoted once whether or not it already had them. The table name comes from
                ' Normalize_Table_Name of the grid, and the row's id is bound to the ?
                ' placeholder. The update only sets `verifica` to 1 on that id.
                Clas_MySQL.Execute_Parameters("UPDATE `" & Integracao.BD_Falcon.Replace("`", "") & "`.`" & Normalize_Table_Name(.Name) & "` SET `verifica` = 1 WHERE `id` = ?", CDbl(.SelectedRows(0).Cells("id").Value))
                MessageBox.Show("Baixa efetuada", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("Você precisa selecionar uma linha para baixar!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Runs only while ibln_control_search is True, so it does nothing while the grids are being
    ''' rebuilt. Text of 0 or non-numeric text is ignored.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Pat.LostFocus
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                ' idbl_Ctrl_Ids holds the value captured when the box got focus. For example,
                ' entering with "5" and leaving with "5" skips the lookup, while leaving with "7"
                ' calls Localizar_Sub_Tabelas with "7" and the normalized box name.
                If idbl_Ctrl_Ids <> CDbl(sender.Text) Then Localizar_Sub_Tabelas(sender.text, Normalize_Table_Name(sender.Name))
            End If
        End If
    End Sub
    ''' <summary>
    ''' F3 looks for a button whose name is the text box name with CO_TextBox_Id replaced by
    ''' CO_Button_Search. It searches nested controls too, then late-binds to the form method named
    ''' by CO_Method_Button_Search_Sub_Tables.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Pat.KeyDown

        Dim ctl_Button As Button = Nothing          '  variável temporária do tipo button
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True

            'Verifico o método de busca do Id da aba
            Dim ctl_msp_Ctl_Receptor() As Control = Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)
            ' If several controls match, the last button found wins. If none match, ctl_Button
            ' stays Nothing and is passed on as Nothing.
            For Each ctl_Btn As Button In ctl_msp_Ctl_Receptor
                If TypeOf ctl_Btn Is Button Then
                    ctl_Button = ctl_Btn
                End If
            Next

            ' CallByName resolves the method on this form at run time. The target must accept two
            ' arguments: the button and the key event args.
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, ctl_Button, e)              'Chamando o método de PopUp para buscas  
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id_Pat.GotFocus

        ' Selecting everything on entry means the first digit typed replaces the old id instead of
        ' being appended to it.
        sender.SelectAll()
        ' Stores the id on entry so LostFocus can tell whether it changed. Non-numeric text is
        ' stored as 0.
        idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id_Pat.KeyPress

        ' Every keystroke in the id box goes through Integer_Only.
        Call Integer_Only(e.KeyChar, "")
    End Sub
    Private Sub Dtp_Dt_Inicio_LostFocus(sender As Object, e As EventArgs) Handles Dtp_Dt_Inicio.LostFocus
        ' The end picker is recalculated from the start date first, and only then is Set_Pat_Id
        ' given the start date to suggest an asset id.
        Get_Period_Between_DateTimePicker(Dtp_Dt_Inicio, Dtp_Dt_Termino)
        Call Set_Pat_Id(Me, Dtp_Dt_Inicio.Value.Date)        'Sugerindo o Ids
    End Sub
    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(sender As Object, e As EventArgs) Handles Dtp_Dt_Termino.ValueChanged, _
        Dtp_Dt_Inicio.ValueChanged

        ' Sending {Right} moves the picker to its next date part after each change. The period
        ' flag is False while Initialize_Objects sets both pickers, which stops those code-driven
        ' changes from sending keystrokes.
        If ibln_Control_Period Then SendKeys.Send("{Right}")
    End Sub
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Conta.GotFocus, _
        Txt_Zona.GotFocus, Txt_Livro.GotFocus

        ' Skipped during grid rebuilding, so focus changes caused then leave the text unselected.
        If ibln_control_search Then sender.SelectAll()
    End Sub
    Private Sub Txt_ZLC_LostFocus(sender As Object, e As EventArgs) Handles Txt_Zona.LostFocus, _
        Txt_Livro.LostFocus, Txt_Conta.LostFocus

        ' Pads with zeros up to the box's MaxLength: with MaxLength 4, "7" becomes "0007". Text
        ' that is already that long or longer is left unchanged. An empty box becomes all zeros.
        sender.Text = sender.Text.PadLeft(sender.MaxLength, "0")
    End Sub
    Private Sub Txt_ZLC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Zona.KeyPress, _
        Txt_Livro.KeyPress, Txt_Conta.KeyPress

        Call Integer_Only(e.KeyChar, "")
    End Sub
    Private Sub Chk_Filter_Uc_Situation_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Filter_Uc_Situation.CheckedChanged
        Cmb_Situacao_Un_Consumidor.Enabled = sender.Checked

        ' Focus moves to the combo only when the filter is switched on. Switching it off leaves
        ' the selected value in place.
        If sender.Checked Then Cmb_Situacao_Un_Consumidor.Select()
    End Sub

    Private Sub Rbt_Filter_Zona_Livro_Conta_CheckedChanged(sender As Object, e As EventArgs) Handles Rbt_Filter_Zona_Livro_Conta.CheckedChanged
        Txt_Zona.Enabled = sender.Checked
        Txt_Zona.ReadOnly = Not sender.Checked
        Txt_Livro.Enabled = sender.Checked
        Txt_Livro.ReadOnly = Not sender.Checked
        Txt_Conta.Enabled = sender.Checked
        Txt_Conta.ReadOnly = Not sender.Checked

        ' In a single-line If, every statement after Else belongs to the Else branch. So all three
        ' boxes are cleared only when the option is unchecked, and checking it just focuses the
        ' zone box.
        If sender.Checked Then Txt_Zona.Select() Else Txt_Zona.Clear() : Txt_Livro.Clear() : Txt_Conta.Clear()
    End Sub

    Private Sub Rbt_Fiter_Description_CheckedChanged(sender As Object, e As EventArgs) Handles Rbt_Fiter_Description.CheckedChanged
        With Txt_Nome
            .Enabled = sender.Checked
            .ReadOnly = Not sender.Checked
            ' Unchecking clears the name, so a hidden name filter cannot carry over into the next
            ' search.
            If sender.Checked Then .Select() Else .Clear()
        End With
    End Sub

    Private Sub Rbt_Filter_Eq_Meterage_CheckedChanged(sender As Object, e As EventArgs) Handles Rbt_Filter_Eq_Meterage.CheckedChanged
        Txt_Sg_Eq_Medidor.Enabled = sender.checked
        Txt_Sg_Eq_Medidor.ReadOnly = Not sender.Checked
        ' Unlike the other filter options, this box is cleared both when the option is checked and
        ' when it is unchecked.
        Txt_Sg_Eq_Medidor.Clear()
        If sender.Checked Then Txt_Sg_Eq_Medidor.Select()
    End Sub

    ''' <summary>
    ''' Handles Click rather than CheckedChanged and changes only ReadOnly and TabStop. The box
    ''' stays enabled and its text is kept when the option is turned off.
    ''' </summary>
    Private Sub Chk_Filter_Zlcs_Click(sender As Object, e As EventArgs) Handles Chk_Filter_Zlcs.Click
        With Txt_Filter_Zlcs
            .ReadOnly = Not sender.Checked
            .TabStop = sender.Checked
            If sender.Checked Then
                .Select()
            End If
        End With
    End Sub

    Private Sub Dwg_CP_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles _
        Dwg_Clientes_Pendentes.CellDoubleClick, Dwg_Clientes_Medidores_Pendentes.CellDoubleClick, _
        Dwg_Clientes_Pendentes_Desativacao.CellDoubleClick, _
        Dwg_Clientes_Pendentes_Outros.CellDoubleClick, Dwg_Clientes_Pendentes_Ligacao.CellDoubleClick, _
        Dwg_Clientes_Pendentes_Troca.CellDoubleClick, Dwg_Clientes_Ramal_Pendentes.CellDoubleClick

        ' The source grid's name is stored in istr_name_method before the consumer-unit toolbar
        ' button is clicked in code, so all seven grids share one path.
        istr_name_method = sender.Name
        Tsp_Barra_Opcoes_Tsb_Un_Consumidor.PerformClick()
    End Sub

    Private Sub Dwg_CP_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles Dwg_Clientes_Pendentes.ColumnHeaderMouseClick, _
        Dwg_Clientes_Medidores_Pendentes.ColumnHeaderMouseClick, Dwg_Clientes_Pendentes_Desativacao.ColumnHeaderMouseClick, _
        Dwg_Clientes_Pendentes_Outros.ColumnHeaderMouseClick, Dwg_Clientes_Pendentes_Troca.ColumnHeaderMouseClick, _
        Dwg_Clientes_Ramal_Pendentes.ColumnHeaderMouseClick, Dwg_Clientes_Pendentes_Ligacao.ColumnHeaderMouseClick

        Dim ifrm_Form As DialogResult = DialogResult.None       'variável de resposta que será inicializada um valor nulo

        ' Switches the clicked column from Programmatic to NotSortable, so the grid never applies
        ' its own sort before the action dialogs run.
        sender.Columns(e.ColumnIndex).SortMode = DataGridViewColumnSortMode.NotSortable

        ' An empty grid opens neither dialog. The right-click branch relies on this check because
        ' it reads the value type from row 0.
        If sender.Rows.Count > 0 Then
            If e.Button = MouseButtons.Left Then
                Dim frmAction As New Frm_Action_DataGridView(sender, e.ColumnIndex, MousePosition)  'chamo o formulário que controla o grid
                ' A result of Yes leaves the grid as it is. A result of OK opens the column
                ' reorder dialog. Each dialog is disposed right after it closes.
                ifrm_Form = frmAction.ShowDialog(Me)                                'Caso ele tenha sido irado ou ctrl+direito, será apenas mostrado             
                frmAction.Dispose()

                'Vericações se o processo foi encerrado por lançamento de modal, ou click no menu para ordenação
                If ifrm_Form = Windows.Forms.DialogResult.Yes Then                  '   usuário fechou o modal antes

                ElseIf ifrm_Form = Windows.Forms.DialogResult.OK Then               'Usuário deu click no menu para organizar
                    Dim frmMoveColunms As New Frm_Reorder_DataGridView(sender)
                    frmMoveColunms.ShowDialog(Me)
                    frmMoveColunms.Dispose()
                End If

            ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
                Dim IfrmAction As New Frm_Filters_DataGridView(sender, e.ColumnIndex, MousePosition, sender.Item(e.ColumnIndex, 0).Value.GetType)
                If IfrmAction.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then    'Vericações se o processo foi encerrado por lançamento de modal, ou click no menu para ordenação
                    ' The filter is applied through Filter_DataGridView to the grid the filter
                    ' dialog reports, so the tab's base criterion is still prefixed.
                    Call Filter_DataGridView(IfrmAction.Filter_Query, IfrmAction.idwg_owner)
                End If
                IfrmAction.Dispose()
            End If
        End If
    End Sub

    Private Sub Dwg_CP_ColumnDisplayIndexChanged(sender As Object, e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles Dwg_Clientes_Pendentes.ColumnDisplayIndexChanged, _
        Dwg_Clientes_Medidores_Pendentes.ColumnDisplayIndexChanged, _
        Dwg_Clientes_Pendentes_Desativacao.ColumnDisplayIndexChanged, _
        Dwg_Clientes_Pendentes_Outros.ColumnDisplayIndexChanged, _
        Dwg_Clientes_Pendentes_Troca.ColumnDisplayIndexChanged, _
        Dwg_Clientes_Ramal_Pendentes.ColumnDisplayIndexChanged, _
        Dwg_Clientes_Pendentes_Ligacao.ColumnDisplayIndexChanged

        ' Marks the sender's flag at its position in idwg_owner, which is the same index
        ' Record_Display_DataGridViews reads when the form closes. Reorders made while
        ' ibln_control_search is False, as during Initialize_DataGridView, are not marked, so
        ' loading the saved order does not trigger a save.
        If ibln_control_search Then ibln_alter_display_index(Array.IndexOf(idwg_owner, sender)) = True       'Essa informação será utilizada para controlar como os dados serão retornados ao banco de dados
    End Sub

    ''' <summary>
    ''' Método para localizar as informações do formulário
    ''' </summary>
    Public Sub Localizar(Criterion As String)

        ' Although named for SQL, this variable only holds each table's comment text for the wait
        ' message.
        Dim str_Sql As String = String.Empty        'variável com o sql

        'Instanciando 'Aguarde
        Dim frmWait As New Frm_Aguarde("Carregando os dados, aguarde....")
        frmWait.Show(Me)                                                     'Apresento o MsgBox de aguarde

        ' Every grid gets the same user criterion. Filter_DataGridView then adds each grid's own
        ' base criterion before searching.
        For Each dwg_control As DataGridView In idwg_owner
            str_Sql = Get_Table_Comment(Normalize_Table_Name(dwg_control.Name), Clas_Main.Integracao.BD_Falcon)  'Alterando a Tittle no MsgBox
            frmWait.Upd_Message(str_Sql, True)                               'Adiciona charms no inicio e final da Tittle para a apresentação
            Call Filter_DataGridView(Criterion, dwg_control)                       'Chamo o método que faz o tratamento de dados
        Next

        If frmWait IsNot Nothing Then frmWait.Close()                        'Fecho o formulário de aguarde
    End Sub

    ''' <summary>
    ''' Grids are matched by Name. A grid that matches none of the seven names is searched with the
    ''' criterion exactly as given.
    ''' </summary>
    Public Sub Filter_DataGridView(Criterion As String, DataGridView_Owner As DataGridView)
        ' Runs on every call, so the base criteria are reset before they are read and never keep
        ' values from an earlier call.
        Call Criterions_Default()                                               'Garantindo que as variáveis de pesquisa estejam zeradas

        If DataGridView_Owner.Name = Dwg_Clientes_Pendentes.Name Then 'Pendências
            ' " AND " is inserted only when both parts have text. With base A and criterion B the
            ' result is "A AND B". An empty base gives just "B", and an empty criterion gives just
            ' "A".
            Criterion = istr_criterion_pendings & IIf((istr_criterion_pendings.Trim.Length > 0 AndAlso Criterion.Trim.Length > 0), " AND ", "") & Criterion
        ElseIf DataGridView_Owner.Name = Dwg_Clientes_Medidores_Pendentes.Name Then 'Medidores
            Criterion = istr_criterion_meterage & IIf((istr_criterion_meterage.Trim.Length > 0 AndAlso Criterion.Trim.Length > 0), " AND ", "") & Criterion
        ElseIf DataGridView_Owner.Name = Dwg_Clientes_Pendentes_Desativacao.Name Then 'Desativação
            Criterion = istr_criterion_disables & IIf((istr_criterion_disables.Trim.Length > 0 AndAlso Criterion.Trim.Length > 0), " AND ", "") & Criterion
        ElseIf DataGridView_Owner.Name = Dwg_Clientes_Pendentes_Ligacao.Name Then 'Ligação
            Criterion = istr_criterion_new_connection & IIf((istr_criterion_new_connection.Trim.Length > 0 AndAlso Criterion.Trim.Length > 0), " AND ", "") & Criterion
        ElseIf DataGridView_Owner.Name = Dwg_Clientes_Pendentes_Troca.Name Then 'Troca
            Criterion = istr_criterion_changes & IIf((istr_criterion_changes.Trim.Length > 0 AndAlso Criterion.Trim.Length > 0), " AND ", "") & Criterion
        ElseIf DataGridView_Owner.Name = Dwg_Clientes_Pendentes_Outros.Name Then 'Outros
            Criterion = istr_criterion_others & IIf((istr_criterion_others.Trim.Length > 0 AndAlso Criterion.Trim.Length > 0), " AND ", "") & Criterion
        ElseIf DataGridView_Owner.Name = Dwg_Clientes_Ramal_Pendentes.Name Then 'Ramal
            Criterion = istr_criterion_call_extension & IIf((istr_criterion_call_extension.Trim.Length > 0 AndAlso Criterion.Trim.Length > 0), " AND ", "") & Criterion
        End If

        ' The combined criterion replaces the grid's contents through Search, the same routine
        ' Initialize_DataGridView calls with "`id` = 0".
        Call Search(DataGridView_Owner, Criterion)                    'Chamo o método que faz o tratamento de dados
    End Sub
End Class
