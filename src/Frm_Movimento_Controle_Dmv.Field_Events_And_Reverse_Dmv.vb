' Handles the keyboard, focus and grid events of the movement control form, and reverses the
' movement selected in one of its grids. The identifier text boxes accept typed integers only,
' select their text and store their numeric value on entry, and run a search when F3 is pressed by
' invoking a search button found by name. The LostFocus handlers start lookups only while
' ibln_control_search is True; Localizar_Os_Comercial sets it to False while it loads an OS, so
' those handlers do nothing during that load. Reverse_Dmv writes a reversal control for the
' selected movement row and for its child row (found by Get_Id_Sub_Dmv) and marks both as
' reversed. It then restores the affected asset through a branch chosen by the grid's table name,
' and each step runs only if every earlier step succeeded.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Business_Rules

Partial Public Class Frm_Movimento_Controle_Dmv
    Inherits System.Windows.Forms.Form

#Region "Atributos"

#End Region

#Region "Sub Rotinas"

    ''' <summary>
    ''' Evento que realiza a abertura do form de busca na pressionamento da tecla F3
    ''' A pesquisa é realizada pelo campo ID ou pelo Campo NOME do form de pesquisa
    ''' Para a pesquisa ser aberta os campos não podem estar em modo leitura
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id_Material_Almox.KeyDown, Txt_Id_Un_Consumidor.KeyDown, Txt_Id_Tipo_Estorno_Dmv.KeyDown, Txt_Id_Pat.KeyDown

        '* INÍCIO - Variáveis utilizadas para realizar a PROCURA
        Dim Btn_Pesquisa As Button = Nothing
        '* FIM - Variáveis utilizadas para realizar a PROCURA

        If e.KeyCode = Keys.F3 Then
            ' Suppressing the key press stops F3 from reaching the text box as typed input, so the
            ' KeyPress filter below never sees it.
            e.SuppressKeyPress = True

            '' PROCURA O OBJETO
            For Each Ctrl_Btn As Button In Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)
                ' If several controls match the name, the last one found is the one used.
                If TypeOf Ctrl_Btn Is Button Then
                    Btn_Pesquisa = Ctrl_Btn
                End If
            Next
            ' The late-bound call runs the form method named by the constant, passing the button
            ' as if it had been clicked; the button stays Nothing when no control matched.
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Btn_Pesquisa, e)

        End If
    End Sub

    ''' <summary>
    ''' Evento para realizar o select no campo Id, Este evento está registrado com
    ''' exceção, em alguns casos espeíficos que o controle acessa registros
    ''' com ctrl_ids > 0
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Txt_Id_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Sequencia_Os.GotFocus, Txt_Zona.GotFocus, Txt_Livro.GotFocus, Txt_Conta.GotFocus, Txt_Id_Material_Almox.GotFocus, Txt_Id_Un_Consumidor.GotFocus, Txt_Id_Tipo_Estorno_Dmv.GotFocus, Txt_Id_Pat.GotFocus
        ' sender is an Object, so SelectAll and Text are late-bound calls. Selecting the whole
        ' text means the first key typed replaces the old value.
        sender.SelectAll()
        ' Keeps the value the field had on entry. For example, "0042" gives 42, and empty or
        ' non-numeric text gives 0.
        idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
    End Sub

    ''' <summary>
    ''' Evento que não permite o usuário entrar com letras, somente números
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Txt_Id_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Sequencia_Os.KeyPress, Txt_Zona.KeyPress, Txt_Livro.KeyPress, Txt_Conta.KeyPress, Txt_Id_Material_Almox.KeyPress, Txt_Id_Un_Consumidor.KeyPress, Txt_Id_Tipo_Estorno_Dmv.KeyPress, Txt_Id_Pat.KeyPress
        ' Each typed character is passed to Integer_Only together with the null character, so
        ' filtering happens per key rather than on the finished text.
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

#Region "LostFocus"

    ''' <summary>
    ''' Evento LostFocus do campo de Sequencia de Os, a Sub rotina é responsável por
    ''' iniciar a rotina de busca de Os
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Txt_Sequencia_Os_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Sequencia_Os.LostFocus
        ' The flag is False while Localizar_Os_Comercial is loading an OS, so text changes made
        ' during that load do not start a second search.
        If ibln_control_search Then
            ' Empty or non-numeric text counts as 0 and starts no search. For example, "15"
            ' searches OS 15 with protocol and sub-protocol both 0.
            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                Localizar_Os_Comercial(CLng(IIf(IsNumeric(sender.Text), sender.Text, 0)), 0, 0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Evento LostFocus do indetificador da Ul, centro, livro, conta... a sub rotina realiza a sequencia
    ''' de completar o campo com zeros para que todas as Uls tenham o mesmo formato
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Txt_Indetificador_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Zona.LostFocus, Txt_Livro.LostFocus, Txt_Conta.LostFocus
        If ibln_control_search Then
            ' Pads the field with zeros up to its MaxLength. With MaxLength 3, "7" becomes "007"
            ' and an empty field becomes "000". Text already at MaxLength or longer is left
            ' unchanged.
            sender.Text = sender.Text.PadLeft(sender.MaxLength, "0")
            ' All three parts must hold text. Because of the padding, a field that was empty
            ' passes this check as all zeros.
            If Txt_Zona.Text.Trim.Length > 0 AndAlso Txt_Livro.Text.Trim.Length > 0 AndAlso Txt_Conta.Text.Trim.Length > 0 Then

                ' Is_Digits_Only rejects signs, spaces and decimal points that IsNumeric would
                ' accept. The > 0 checks then reject all-zero parts, so padded empty fields start
                ' no lookup.
                If Is_Digits_Only(Txt_Zona.Text) AndAlso Is_Digits_Only(Txt_Livro.Text) AndAlso Is_Digits_Only(Txt_Conta.Text) AndAlso _
                   CInt(IIf(IsNumeric(Txt_Zona.Text), Txt_Zona.Text, 0)) > 0 AndAlso _
                   CInt(IIf(IsNumeric(Txt_Livro.Text), Txt_Livro.Text, 0)) > 0 AndAlso _
                   CInt(IIf(IsNumeric(Txt_Conta.Text), Txt_Conta.Text, 0)) > 0 Then

                    ' The unit is looked up by the zlc column using the three padded parts joined
                    ' together. For example, zone "001", book "02" and account "000345" give
                    ' '00102000345'. The digit check above means only digits reach this filter
                    ' text.
                    If Not Set_Dmv_Un_Consumer(Me, 0, "`zlc` = '" & Txt_Zona.Text & Txt_Livro.Text & Txt_Conta.Text & "'", "") Then
                        MessageBox.Show("Unidade consumidora ainda não existe no sistema!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' When the unit is not found, the three fields are reset to zero strings.
                        ' These fail the > 0 check, so no lookup runs again until the user types a
                        ' new value.
                        Txt_Zona.Text = "000"
                        Txt_Livro.Text = "00"
                        Txt_Conta.Text = "000000"
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Evento que realiza o preenchimento da dt_termino
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Dtp_Dt_Inicio_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dtp_Dt_Inicio.LostFocus
        ' Sets the end date from the start date through the shared helper each time the start
        ' picker loses focus, with 0 as the third argument.
        Get_Period_Between_DateTimePicker(Me.Dtp_Dt_Inicio, Me.Dtp_Dt_Termino, 0)
    End Sub

#End Region

#Region "Mudanca de Foco"

    ''' <summary>
    ''' Evento que realiza a mudança de foco
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dtp_Dt_Inicio.ValueChanged, Dtp_Dt_Termino.ValueChanged
        ' Each change of value sends a Right arrow key, which moves the picker's edit position to
        ' its next date part so typing can continue there. This handler also fires when the value
        ' is changed from code.
        SendKeys.Send("{Right}")
    End Sub

#End Region

#Region "DoubleClick"

    ''' <summary>
    ''' The method handles CellDoubleClick, not CellContentDoubleClick, so a double-click anywhere
    ''' in a cell of any listed movement grid prints the report, including header cells.
    ''' </summary>
    Private Sub Dwg_Dmv_CellContentDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dwg_Un_Consumidor_Dmv.CellDoubleClick, Dwg_Segmento_Media_Tensao_Dmv.CellDoubleClick, Dwg_Ramal_Ligacao_Dmv.CellDoubleClick, Dwg_Ponto_Notavel_Dmv.CellDoubleClick, Dwg_Eq_Transformador_Dmv.CellDoubleClick, Dwg_Eq_Seccionador_Dmv.CellDoubleClick, Dwg_Eq_Regulador_Dmv.CellDoubleClick, Dwg_Eq_Compensador_Reativo_Dmv.CellDoubleClick, Dwg_Eq_Medidor_Dmv.CellDoubleClick, Dwg_Conjunto_Medicao_Dmv.CellDoubleClick
        ' PerformClick runs the toolbar button's Click handler, so the print path is the same as
        ' clicking the button.
        Tsp_Barra_Opcoes_Tsb_Imprimir_Laudo.PerformClick()
    End Sub

#End Region

#End Region

#Region "Funcoes Gerais"

    ''' <summary>
    ''' Função que realiza a Busca de Sub Tabelas que estão no DataGridView de lista, na classe
    ''' criado em variável DMV_Ctrl_Grid.
    ''' 
    ''' Os parâmetro de busca são Id e Table_Name
    ''' Column_Name, caso seja vazio a sub rotina é chamada usando a variável
    ''' Table_Name
    '''  
    ''' </summary>
    ''' <param name="Id"></param>
    ''' <param name="Table_Name"></param>
    ''' <remarks></remarks>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String, Optional ByVal Column_Name As String = "")

        ' Tables outside the warehouse schema are searched with this form's own field controls.
        ' Warehouse tables are searched through the integration database, with their own field
        ' list and no owner form.
        If Not Valid_Schema_Warehouse(Table_Name) Then

            ' The consumer unit table uses its own loader, called with the id and empty filters,
            ' instead of the generic sub-table search.
            If Table_Name = CO_Table_Un_Consumidor Then

                Set_Dmv_Un_Consumer(Me, Id, "", "")

            Else

                ' The field list is built from the table name without backticks. The column key is
                ' Column_Name, or Table_Name when Column_Name is blank, with "Txt_" removed; for
                ' example, "Txt_Id_Pat" becomes "Id_Pat".
                Call Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, True, False, IIf(Column_Name.Trim.Length > 0, Column_Name, Table_Name).Replace("Txt_", "")), "", CO_Navigate_Broad, "", "", Me)

            End If

        Else

            ' The warehouse database prefix and its dot are removed, because the database name is
            ' passed to the search as a separate argument.
            Table_Name = Table_Name.Replace(Integracao.BD_Almox & ".", "")
            Call Search_Sub_Table_Default(Id, Table_Name, ICtrl_Warehouse_Fields_Control_Search, "", CO_Navigate_Broad, Integracao.BD_Almox, "", Nothing)

        End If

        ' This test runs after either branch, on the possibly stripped name, so a PAT lookup also
        ' loads the PAT period for the same id.
        If Table_Name = CO_Table_Pat Then
            Call Set_Pat_Period(Me, Id, True, True)
        End If

    End Sub

    ''' <summary>
    ''' Rotina que gera a relação de serviço com base no número de Os
    ''' </summary>
    ''' <param name="Sequencia_Os"></param>
    ''' <remarks></remarks>
    Private Sub Localizar_Os_Comercial(ByVal Sequencia_Os As Long, ByVal Protocolo As Double, ByVal Sub_Protocolo As Long)

        ' While the flag is False, the LostFocus handlers in this form skip their lookups as
        ' Set_Dmv_Os_Comercial fills the fields. The flag is set back to True afterwards.
        ibln_control_search = False
        Call Set_Dmv_Os_Comercial(Me, Sequencia_Os, Protocolo, Sub_Protocolo)
        ibln_control_search = True

    End Sub

    ''' <summary>
    ''' Rotina que realiza o estorno da Dmv selecionada no DataGridView
    ''' </summary>
    ''' <param name="DataGridView_Owner"></param>
    ''' <remarks></remarks>
    Private Sub Reverse_Dmv(ByRef DataGridView_Owner As DataGridView)

        Dim lbl_Ctrl_Ids_Dmv As Double = 0
        Dim lbl_Ctrl_Ids_Sub_Dmv As Double = 0

        Dim ibl_Id_Ctrl As Double = 0
        Dim ibl_Id_Sub_Prj As Double = 0
        Dim ibl_Id_Un_Consumer As Double = 0
        Dim ibl_Id_Sub_Sub_Prj As Double = 0

        Dim ibl_Id_Sub_Sub_Prj_Call_Date As Double = 0
        Dim dt_Dt_Dmv_Instalacao As Date = Nothing
        Dim dt_Dt_Dmv_Retirado As Date = Nothing

        Dim dt_Dt_Chamada_Instalacao As Date = Nothing
        Dim dt_Dt_Chamada_Retirado As Date = Nothing

        Dim dt_Dt_Movimento As Date = Nothing

        Dim ibl_Id_Call_Extension_Situation As Double = 0
        Dim ibl_Situation_Call_Extension_Prior As Double = 0

        Dim lbln_Executado_Sucesso As Boolean = True
        Dim lbln_Turn_On As Boolean = False
        Dim lstr_Unit As String = String.Empty

        Dim iStable_Name As String = String.Empty

        With DataGridView_Owner

            ' The first selected row drives the whole reversal, so at least one row must be
            ' selected. Its "id" cell is the movement being reversed.
            lbl_Ctrl_Ids_Dmv = .SelectedRows.Item(0).Cells("id").Value

            ' The child movement is the first grid row whose id_parent equals this id, or 0 when
            ' there is none.
            lbl_Ctrl_Ids_Sub_Dmv = Get_Id_Sub_Dmv(DataGridView_Owner, lbl_Ctrl_Ids_Dmv)
            ' The row's id_pat is passed to every control record written during the reversal.
            ibl_Id_Ctrl = .SelectedRows.Item(0).Cells("id_pat").Value

            ' The normalized, lowercased grid name selects the branch below. It is compared with
            ' each table constant, stripped of backticks, plus "_dmv".
            iStable_Name = Normalize_Table_Name(.Name.ToLower())

            ' The movement date is kept for the rollback calls and for the meter pending-date
            ' lookup.
            dt_Dt_Movimento = .SelectedRows.Item(0).Cells("dt_movimento").Value

            ' For meter movements, the reversal is refused when
            ' Valid_Eq_Meterage_Use_Other_Moviment returns True. Every later step is then skipped,
            ' and this method shows no message.
            If iStable_Name = CO_Table_Eq_Medidor.Replace("`", "") & "_dmv" Then
                lbln_Executado_Sucesso = Not Valid_Eq_Meterage_Use_Other_Moviment(DataGridView_Owner)
            End If

            If lbln_Executado_Sucesso AndAlso lbl_Ctrl_Ids_Dmv > 0 Then
                ''' INCLUI O CONTROLE, UMA NOVA DMV SIGNIFICA UM MOVIMENTO
                lbln_Executado_Sucesso = Add_Control_Dmv(lbl_Ctrl_Ids_Dmv, iStable_Name, Id_Type_Movement_Situation_Reverse, IIf(IsNumeric(Txt_Id_Tipo_Estorno_Dmv.Text), Txt_Id_Tipo_Estorno_Dmv.Text, 0), Txt_Observacao.Text, ibl_Id_Ctrl)

                ''' ATUALIZADA A SITUATIOIN DA TABELA DE DMV ( ORIGEM )
                If lbln_Executado_Sucesso Then
                    ' The parent row is marked reversed only after its control record was added.
                    ' Every step shares lbln_Executado_Sucesso, so the first failure stops the
                    ' rest of the chain.
                    lbln_Executado_Sucesso = Upd_Situation_Tables_Dmv(iStable_Name, lbl_Ctrl_Ids_Dmv, Id_Type_Movement_Situation_Reverse)
                End If

                ''' INCLUI O CONTROLE, UMA NOVA DMV SIGNIFICA UM MOVIMENTO
                If lbln_Executado_Sucesso AndAlso lbl_Ctrl_Ids_Sub_Dmv > 0 Then
                    ' Runs only when there is a child row. When there is none, the id is 0, both
                    ' child steps are skipped, and the parent's success carries on to the branch
                    ' below.
                    lbln_Executado_Sucesso = Add_Control_Dmv(lbl_Ctrl_Ids_Sub_Dmv, iStable_Name, Id_Type_Movement_Situation_Reverse, IIf(IsNumeric(Txt_Id_Tipo_Estorno_Dmv.Text), Txt_Id_Tipo_Estorno_Dmv.Text, 0), Txt_Observacao.Text, ibl_Id_Ctrl)
                End If

                ''' ATUALIZADA A SITUATIOIN DA TABELA DE DMV ( ORIGEM )
                If lbln_Executado_Sucesso AndAlso lbl_Ctrl_Ids_Sub_Dmv > 0 Then
                    lbln_Executado_Sucesso = Upd_Situation_Tables_Dmv(iStable_Name, lbl_Ctrl_Ids_Sub_Dmv, Id_Type_Movement_Situation_Reverse)
                End If

                ' Each branch restores the asset named by the selected row and the asset named by
                ' the child row, then reports the result.
                If lbln_Executado_Sucesso Then

                    Select Case iStable_Name
                        Case CO_Table_Ramal_Ligacao.Replace("`", "") & "_dmv"
                            ' The selected row's service drop id and consumer unit id are read
                            ' from columns whose names are the lowercased constants without
                            ' backticks.
                            ibl_Id_Sub_Sub_Prj = .SelectedRows.Item(0).Cells(CO_Column_Id_Ramal_Ligacao.ToLower.Replace("`", "")).Value
                            ibl_Id_Un_Consumer = .SelectedRows.Item(0).Cells(CO_Column_Id_Un_Consumidor.ToLower.Replace("`", "")).Value

                            ' The child movement supplies the second drop and its situation
                            ' through Get_Id_Sub_Owner_Dmv.
                            ibl_Id_Sub_Sub_Prj_Call_Date = Get_Id_Sub_Owner_Dmv(DataGridView_Owner, lbl_Ctrl_Ids_Sub_Dmv, CO_Column_Id_Ramal_Ligacao)
                            ibl_Id_Call_Extension_Situation = .SelectedRows.Item(0).Cells(CO_Column_Id_Situacao_Ramal_Ligacao).Value
                            ibl_Situation_Call_Extension_Prior = Get_Id_Sub_Owner_Dmv(DataGridView_Owner, lbl_Ctrl_Ids_Sub_Dmv, CO_Column_Id_Situacao_Ramal_Ligacao)

                            dt_Dt_Dmv_Instalacao = .SelectedRows.Item(0).Cells("dt_instalacao").Value
                            dt_Dt_Dmv_Retirado = .SelectedRows.Item(0).Cells("dt_retirado").Value

                            If ibl_Id_Call_Extension_Situation = 0 Then
                                ibl_Id_Call_Extension_Situation = Id_Call_Extension_Situation_Installed
                            End If

                            If ibl_Situation_Call_Extension_Prior = 0 Then
                                ibl_Situation_Call_Extension_Prior = Id_Call_Extension_Situation_No_Bong
                            End If

                            ' The child's drop gets its prior situation with an empty date and
                            ' False. The selected row's drop is then updated with its own
                            ' situation, its installation date and True.
                            lbln_Executado_Sucesso = Upd_Call_Extension_Situation(ibl_Id_Sub_Sub_Prj_Call_Date, ibl_Situation_Call_Extension_Prior, CDate(Nothing), 0, False)

                            If lbln_Executado_Sucesso Then
                                lbln_Executado_Sucesso = Upd_Call_Extension_Situation(ibl_Id_Sub_Sub_Prj, ibl_Id_Call_Extension_Situation, dt_Dt_Dmv_Instalacao, 0, True)
                            End If

                            If lbln_Executado_Sucesso Then
                                ' The consumer unit group is updated from the child's drop to the
                                ' selected row's drop, and only after both situation updates
                                ' succeeded.
                                lbln_Executado_Sucesso = Upd_Un_Consumer_Group_Call_Extension(ibl_Id_Sub_Sub_Prj_Call_Date, ibl_Id_Sub_Sub_Prj)
                            End If

                            If lbln_Executado_Sucesso Then
                                MessageBox.Show("Estorno realizado com sucesso.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Else
                                MessageBox.Show("Ocorreu problemaa no processo de estorno!" & vbCrLf & _
                                                "Entre em contato com a WELDAVIK.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                ' On failure both movement rows are set back to the include
                                ' situation. Both assets are then set back using the movement
                                ' date.
                                Upd_Situation_Tables_Dmv(iStable_Name, lbl_Ctrl_Ids_Dmv, Id_Type_Movement_Situation_Include)
                                ' This runs even when there is no child row, in which case it
                                ' receives id 0.
                                Upd_Situation_Tables_Dmv(iStable_Name, lbl_Ctrl_Ids_Sub_Dmv, Id_Type_Movement_Situation_Include)

                                Call Upd_Call_Extension_Situation(ibl_Id_Sub_Sub_Prj_Call_Date, ibl_Situation_Call_Extension_Prior, dt_Dt_Movimento, 0, False)
                                Call Upd_Call_Extension_Situation(ibl_Id_Sub_Sub_Prj, ibl_Id_Call_Extension_Situation, dt_Dt_Movimento, 0, False)
                            End If
                        Case CO_Table_Eq_Medidor.Replace("`", "") & "_dmv"

                            ' Same sequence as the service drop branch, applied to meters. Here
                            ' the situation defaults are installed and in warehouse.
                            ibl_Id_Sub_Sub_Prj = .SelectedRows.Item(0).Cells(CO_Column_Id_Eq_Medidor.ToLower.Replace("`", "")).Value
                            ibl_Id_Un_Consumer = .SelectedRows.Item(0).Cells(CO_Column_Id_Un_Consumidor).Value

                            ibl_Id_Sub_Sub_Prj_Call_Date = Get_Id_Sub_Owner_Dmv(DataGridView_Owner, lbl_Ctrl_Ids_Sub_Dmv, CO_Column_Id_Eq_Medidor)
                            ibl_Id_Call_Extension_Situation = .SelectedRows.Item(0).Cells(CO_Column_Id_Situacao_Eq_Medidor).Value
                            ibl_Situation_Call_Extension_Prior = Get_Id_Sub_Owner_Dmv(DataGridView_Owner, lbl_Ctrl_Ids_Sub_Dmv, CO_Column_Id_Situacao_Eq_Medidor)

                            dt_Dt_Dmv_Instalacao = .SelectedRows.Item(0).Cells("dt_instalacao").Value
                            dt_Dt_Dmv_Retirado = .SelectedRows.Item(0).Cells("dt_retirado").Value

                            If ibl_Id_Call_Extension_Situation = 0 Then
                                ibl_Id_Call_Extension_Situation = Id_Eq_Meterage_Situation_Installed
                            End If

                            If ibl_Situation_Call_Extension_Prior = 0 Then
                                ibl_Situation_Call_Extension_Prior = Id_Eq_Meterage_Situation_In_Warehouse
                            End If

                            lbln_Executado_Sucesso = Upd_Eq_Meterage_Situation(ibl_Id_Sub_Sub_Prj_Call_Date, ibl_Situation_Call_Extension_Prior, CDate(Nothing), 0, False)

                            If lbln_Executado_Sucesso Then
                                lbln_Executado_Sucesso = Upd_Eq_Meterage_Situation(ibl_Id_Sub_Sub_Prj, ibl_Id_Call_Extension_Situation, dt_Dt_Dmv_Instalacao, 0, True)
                            End If

                            If lbln_Executado_Sucesso Then
                                ' After both situation updates, the selected row's meter is linked
                                ' to the row's consumer unit.
                                lbln_Executado_Sucesso = Upd_Un_Consumer_Eq_Meterage(ibl_Id_Sub_Sub_Prj, ibl_Id_Un_Consumer)
                            End If

                            If lbln_Executado_Sucesso Then

                                ' Only the success path replaces the movement date with the
                                ' pending date from Get_Clients_Meterage_Pending_Dt_Moviment. The
                                ' rollback below therefore uses the date read from the grid. The
                                ' result of the pending update does not affect the success
                                ' message.
                                dt_Dt_Movimento = Get_Clients_Meterage_Pending_Dt_Moviment(ibl_Id_Un_Consumer, ibl_Id_Sub_Sub_Prj_Call_Date, ibl_Id_Sub_Sub_Prj, dt_Dt_Movimento)
                                Upd_Clients_Meterage_Pending(ibl_Id_Un_Consumer, ibl_Id_Sub_Sub_Prj_Call_Date, ibl_Id_Sub_Sub_Prj, dt_Dt_Movimento, False)

                                MessageBox.Show("Estorno realizado com sucesso.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Else
                                MessageBox.Show("Ocorreu problemaa no processo de estorno!" & vbCrLf & _
                                                "Entre em contato com a WELDAVIK.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Upd_Situation_Tables_Dmv(iStable_Name, lbl_Ctrl_Ids_Dmv, Id_Type_Movement_Situation_Include)
                                Upd_Situation_Tables_Dmv(iStable_Name, lbl_Ctrl_Ids_Sub_Dmv, Id_Type_Movement_Situation_Include)

                                Call Upd_Eq_Meterage_Situation(ibl_Id_Sub_Sub_Prj_Call_Date, ibl_Situation_Call_Extension_Prior, dt_Dt_Movimento, 0, False)
                                Call Upd_Eq_Meterage_Situation(ibl_Id_Sub_Sub_Prj, ibl_Id_Call_Extension_Situation, dt_Dt_Movimento, 0, False)

                            End If

                        Case CO_Table_Ponto_Notavel.Replace("`", "") & "_dmv"

                            ibl_Id_Sub_Sub_Prj = .SelectedRows.Item(0).Cells(CO_Column_Id_Ponto_Notavel).Value
                            ' A non-numeric id_prj cell is treated as project 0.
                            ibl_Id_Sub_Prj = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_prj").Value), .SelectedRows.Item(0).Cells("id_prj").Value, 0)
                            ibl_Id_Sub_Sub_Prj_Call_Date = Get_Id_Sub_Owner_Dmv(DataGridView_Owner, lbl_Ctrl_Ids_Sub_Dmv, CO_Column_Id_Ponto_Notavel)

                            ' Reverse_Dmv_Item does the situation work for the point, with
                            ' installed and construction as its two situations and the point's
                            ' updater as the delegate.
                            lbln_Executado_Sucesso = Reverse_Dmv_Item(DataGridView_Owner, lbl_Ctrl_Ids_Sub_Dmv, "ponto_notavel", Id_Notable_Point_Situation_Installed, Id_Notable_Point_Situation_Construction, AddressOf Upd_Notable_Point_Situation)

                            If lbln_Executado_Sucesso Then
                                ' The project links of both the selected row's point and the
                                ' child's point are set inactive, in that order and only while
                                ' earlier steps succeeded.
                                lbln_Executado_Sucesso = Upd_Prj_Notable_Point_Active(ibl_Id_Sub_Prj, ibl_Id_Sub_Sub_Prj, False)
                            End If

                            If lbln_Executado_Sucesso Then
                                lbln_Executado_Sucesso = Upd_Prj_Notable_Point_Active(ibl_Id_Sub_Prj, ibl_Id_Sub_Sub_Prj_Call_Date, False)
                            End If

                            ' Reverse_Dmv_Message receives the outcome, the table name and both
                            ' movement ids to report the result.
                            Call Reverse_Dmv_Message(lbln_Executado_Sucesso, iStable_Name, lbl_Ctrl_Ids_Dmv, lbl_Ctrl_Ids_Sub_Dmv)

                        Case CO_Table_Segmento_Media_Tensao.Replace("`", "") & "_dmv"

                            ibl_Id_Sub_Sub_Prj = .SelectedRows.Item(0).Cells(CO_Column_Id_Segmento_Media_Tensao).Value
                            ibl_Id_Sub_Prj = IIf(IsNumeric(.SelectedRows.Item(0).Cells("id_prj").Value), .SelectedRows.Item(0).Cells("id_prj").Value, 0)
                            ibl_Id_Sub_Sub_Prj_Call_Date = Get_Id_Sub_Owner_Dmv(DataGridView_Owner, lbl_Ctrl_Ids_Sub_Dmv, CO_Column_Id_Segmento_Media_Tensao)

                            ' Same pattern as the notable point branch, using the medium-voltage
                            ' segment's situations, updater and project-link calls.
                            lbln_Executado_Sucesso = Reverse_Dmv_Item(DataGridView_Owner, lbl_Ctrl_Ids_Sub_Dmv, "segmento_media_tensao", Id_Segment_Medium_Voltage_Situation_Installed, Id_Segment_Medium_Voltage_Situation_Construction, AddressOf Upd_Segment_Medium_Voltage_Situation)

                            If lbln_Executado_Sucesso Then
                                lbln_Executado_Sucesso = Upd_Prj_Segment_Medium_Voltage_Active(ibl_Id_Sub_Prj, ibl_Id_Sub_Sub_Prj, False)
                            End If

                            If lbln_Executado_Sucesso Then
                                lbln_Executado_Sucesso = Upd_Prj_Segment_Medium_Voltage_Active(ibl_Id_Sub_Prj, ibl_Id_Sub_Sub_Prj_Call_Date, False)
                            End If

                            Call Reverse_Dmv_Message(lbln_Executado_Sucesso, iStable_Name, lbl_Ctrl_Ids_Dmv, lbl_Ctrl_Ids_Sub_Dmv)

                        Case CO_Table_Segmento_Baixa_Tensao.Replace("`", "") & "_dmv"

                            ' The low-voltage branch updates the situations itself instead of
                            ' calling Reverse_Dmv_Item, because its updater takes four arguments
                            ' with no zero argument.
                            ibl_Id_Sub_Sub_Prj = .SelectedRows.Item(0).Cells(CO_Column_Id_Segmento_Baixa_Tensao.ToLower.Replace("`", "")).Value
                            ibl_Id_Sub_Prj = .SelectedRows.Item(0).Cells("id_prj").Value

                            ibl_Id_Sub_Sub_Prj_Call_Date = Get_Id_Sub_Owner_Dmv(DataGridView_Owner, lbl_Ctrl_Ids_Sub_Dmv, CO_Column_Id_Segmento_Baixa_Tensao)
                            ibl_Id_Call_Extension_Situation = .SelectedRows.Item(0).Cells(CO_Column_Id_Situacao_Segmento_Baixa_Tensao).Value
                            ibl_Situation_Call_Extension_Prior = Get_Id_Sub_Owner_Dmv(DataGridView_Owner, lbl_Ctrl_Ids_Sub_Dmv, CO_Column_Id_Situacao_Segmento_Baixa_Tensao)

                            dt_Dt_Dmv_Instalacao = .SelectedRows.Item(0).Cells("dt_instalacao").Value
                            dt_Dt_Dmv_Retirado = .SelectedRows.Item(0).Cells("dt_retirado").Value


                            ' A zero situation falls back to installed, and a zero prior situation
                            ' falls back to construction.
                            If ibl_Id_Call_Extension_Situation = 0 Then
                                ibl_Id_Call_Extension_Situation = Id_Segment_Lower_Voltage_Situation_Installed
                            End If

                            If ibl_Situation_Call_Extension_Prior = 0 Then
                                ibl_Situation_Call_Extension_Prior = Id_Segment_Lower_Voltage_Situation_Construction
                            End If

                            lbln_Executado_Sucesso = Upd_Segment_Lower_Voltage_Situation(ibl_Id_Sub_Sub_Prj_Call_Date, ibl_Situation_Call_Extension_Prior, CDate(Nothing), False)

                            If lbln_Executado_Sucesso Then
                                ' The selected row's segment is set to its own situation with its
                                ' installation date. Both segments' project links are then set
                                ' inactive.
                                lbln_Executado_Sucesso = Upd_Segment_Lower_Voltage_Situation(ibl_Id_Sub_Sub_Prj, ibl_Id_Call_Extension_Situation, dt_Dt_Dmv_Instalacao, True)
                            End If

                            If lbln_Executado_Sucesso Then
                                lbln_Executado_Sucesso = Upd_Prj_Segment_Lower_Voltage_Active(ibl_Id_Sub_Prj, ibl_Id_Sub_Sub_Prj, False)
                            End If

                            If lbln_Executado_Sucesso Then
                                lbln_Executado_Sucesso = Upd_Prj_Segment_Lower_Voltage_Active(ibl_Id_Sub_Prj, ibl_Id_Sub_Sub_Prj_Call_Date, False)
                            End If

                            If lbln_Executado_Sucesso Then
                                MessageBox.Show("Estorno realizado com sucesso.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Else
                                MessageBox.Show("Ocorreu problemaa no processo de estorno!" & vbCrLf & _
                                                "Entre em contato com a WELDAVIK.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                ' On failure, both movement rows go back to include, and both
                                ' segments are reset using the grid's movement date.
                                Upd_Situation_Tables_Dmv(iStable_Name, lbl_Ctrl_Ids_Dmv, Id_Type_Movement_Situation_Include)
                                Upd_Situation_Tables_Dmv(iStable_Name, lbl_Ctrl_Ids_Sub_Dmv, Id_Type_Movement_Situation_Include)

                                Call Upd_Segment_Lower_Voltage_Situation(ibl_Id_Sub_Sub_Prj_Call_Date, ibl_Situation_Call_Extension_Prior, dt_Dt_Movimento, False)
                                Call Upd_Segment_Lower_Voltage_Situation(ibl_Id_Sub_Sub_Prj, ibl_Id_Call_Extension_Situation, dt_Dt_Movimento, False)

                            End If

                        Case CO_Table_Un_Consumidor.Replace("`", "") & "_dmv"

                            ' The unit id is read from the consumer unit column of the selected
                            ' row.
                            ibl_Id_Un_Consumer = .SelectedRows.Item(0).Cells(CO_Column_Id_Un_Consumidor).Value

                            ' The unit goes back to the situation opposite to the one the movement gave it: a turn-off
                            ' is undone by turning the unit on again, and its turn-off dates are cleared.
                            lbln_Turn_On = (Val(.SelectedRows.Item(0).Cells("id_situacao_un_consumidor").Value & "") = Id_Un_Consumer_Situation_Turn_Off)
                            ' Appending "" turns a null cell into text, which Val reads as 0. For
                            ' example, a row whose situation equals turn-off gives lbln_Turn_On
                            ' True: the unit gets the turn-on situation and position, with True as
                            ' the last argument. Any other situation sends the unit to turn-off.
                            lbln_Executado_Sucesso = Upd_Un_Consumer_Situation(ibl_Id_Un_Consumer, IIf(lbln_Turn_On, Id_Un_Consumer_Situation_Turn_On, Id_Un_Consumer_Situation_Turn_Off), CDate(Nothing), IIf(lbln_Turn_On, Id_Un_Consumer_Position_In_Turn_On, Id_Un_Consumer_Position_In_Turn_Off), lbln_Turn_On)

                            ' After a turn-off the meter and the service drop the row kept go back to the unit.
                            If lbln_Executado_Sucesso AndAlso lbln_Turn_On AndAlso Val(.SelectedRows.Item(0).Cells(CO_Column_Id_Eq_Medidor).Value & "") > 0 Then
                                ' The meter is re-linked only when turning the unit on and when
                                ' the row names a meter id above 0.
                                lbln_Executado_Sucesso = Upd_Un_Consumer_Eq_Meterage(.SelectedRows.Item(0).Cells(CO_Column_Id_Eq_Medidor).Value, ibl_Id_Un_Consumer)
                            End If

                            If lbln_Executado_Sucesso AndAlso lbln_Turn_On AndAlso Val(.SelectedRows.Item(0).Cells(CO_Column_Id_Ramal_Ligacao).Value & "") > 0 Then
                                ' The service drop follows the same rule: only when turning on and
                                ' when the row names a drop id above 0.
                                lbln_Executado_Sucesso = Upd_Un_Consumer_Call_Extension(.SelectedRows.Item(0).Cells(CO_Column_Id_Ramal_Ligacao).Value, ibl_Id_Un_Consumer)
                            End If

                            ' The meter and the drop go back as their removal rows of that turn-off kept them, and those rows are reversed.
                            For Each Item As String In If(lbln_Turn_On, {CO_Table_Eq_Medidor.Replace("`", ""), CO_Table_Ramal_Ligacao.Replace("`", "")}, {})
                                If lbln_Executado_Sucesso Then
                                    ' Each item reversal receives the movement date, the reversal
                                    ' type (0 when the field is not numeric), the observation and
                                    ' the id_pat value. Once a step fails, the remaining items are
                                    ' skipped.
                                    lbln_Executado_Sucesso = Upd_Un_Consumer_Item_Reverse(Item, Val(.SelectedRows.Item(0).Cells("id_" & Item).Value & ""), ibl_Id_Un_Consumer, dt_Dt_Movimento,
                                                                                          IIf(IsNumeric(Txt_Id_Tipo_Estorno_Dmv.Text), Txt_Id_Tipo_Estorno_Dmv.Text, 0), Txt_Observacao.Text, ibl_Id_Ctrl)
                                End If
                            Next

                            Call Reverse_Dmv_Message(lbln_Executado_Sucesso, iStable_Name, lbl_Ctrl_Ids_Dmv, lbl_Ctrl_Ids_Sub_Dmv)

                        Case CO_Table_Eq_Transformador.Replace("`", "") & "_dmv"

                            ' The transformer unit id is captured by the lambda below, which turns
                            ' the four-argument delegate of Reverse_Dmv_Item into a transformer
                            ' update that also carries this unit id.
                            ibl_Id_Un_Consumer = .SelectedRows.Item(0).Cells(CO_Column_Id_Un_Transformador).Value

                            ' The transformer, disconnector, regulator and measuring-set branches
                            ' all pass the meter's installed and in-warehouse situations to
                            ' Reverse_Dmv_Item.
                            lbln_Executado_Sucesso = Reverse_Dmv_Item(DataGridView_Owner, lbl_Ctrl_Ids_Sub_Dmv, "eq_transformador", Id_Eq_Meterage_Situation_Installed, Id_Eq_Meterage_Situation_In_Warehouse,
                                                                      Function(Id, Situation, Data, Installed) Upd_Eq_Transformer_Situation(Id, Situation, Data, Installed, ibl_Id_Un_Consumer))

                            Call Reverse_Dmv_Message(lbln_Executado_Sucesso, iStable_Name, lbl_Ctrl_Ids_Dmv, lbl_Ctrl_Ids_Sub_Dmv)
                        Case CO_Table_Eq_Seccionador.Replace("`", "") & "_dmv"

                            ' The disconnector goes back to the unit its row names, whichever kind of unit that is.
                            For Each Column_Unit As String In {CO_Column_Id_Un_Seccionador, CO_Column_Id_Un_Transformador, CO_Column_Id_Un_Regulador, CO_Column_Id_Un_Compensador_Reativo}
                                ' The columns are tried in order: disconnector unit, transformer
                                ' unit, regulator unit, then reactive compensator unit, and the
                                ' first positive id is kept. When none is positive, the
                                ' compensator column and id 0 remain.
                                ibl_Id_Un_Consumer = Val(.SelectedRows.Item(0).Cells(Column_Unit).Value & "")
                                ' The unit kind passed to the updater is the chosen column name
                                ' with every "id_" removed.
                                lstr_Unit = Column_Unit.Replace("id_", "")
                                If ibl_Id_Un_Consumer > 0 Then Exit For
                            Next

                            lbln_Executado_Sucesso = Reverse_Dmv_Item(DataGridView_Owner, lbl_Ctrl_Ids_Sub_Dmv, "eq_seccionador", Id_Eq_Meterage_Situation_Installed, Id_Eq_Meterage_Situation_In_Warehouse,
                                                                      Function(Id, Situation, Data, Installed) Upd_Eq_Disconnector_Situation(Id, Situation, Data, Installed, ibl_Id_Un_Consumer, lstr_Unit))

                            Call Reverse_Dmv_Message(lbln_Executado_Sucesso, iStable_Name, lbl_Ctrl_Ids_Dmv, lbl_Ctrl_Ids_Sub_Dmv)

                        Case CO_Table_Eq_Regulador.Replace("`", "") & "_dmv"

                            ' The regulator unit id is captured by the lambda in the same way as
                            ' in the transformer branch.
                            ibl_Id_Un_Consumer = .SelectedRows.Item(0).Cells(CO_Column_Id_Un_Regulador).Value

                            lbln_Executado_Sucesso = Reverse_Dmv_Item(DataGridView_Owner, lbl_Ctrl_Ids_Sub_Dmv, "eq_regulador", Id_Eq_Meterage_Situation_Installed, Id_Eq_Meterage_Situation_In_Warehouse,
                                                                      Function(Id, Situation, Data, Installed) Upd_Eq_Regulator_Situation(Id, Situation, Data, Installed, ibl_Id_Un_Consumer))

                            Call Reverse_Dmv_Message(lbln_Executado_Sucesso, iStable_Name, lbl_Ctrl_Ids_Dmv, lbl_Ctrl_Ids_Sub_Dmv)

                        Case CO_Table_Eq_Compensador_Reativo.Replace("`", "") & "_dmv"

                            ' The reactive compensator unit id comes from its own unit column.
                            ibl_Id_Un_Consumer = .SelectedRows.Item(0).Cells(CO_Column_Id_Un_Compensador_Reativo).Value

                            lbln_Executado_Sucesso = Reverse_Dmv_Item(DataGridView_Owner, lbl_Ctrl_Ids_Sub_Dmv, "eq_compensador_reativo", Id_Eq_Meterage_Situation_Installed, Id_Eq_Meterage_Situation_In_Warehouse,
                                                                      Function(Id, Situation, Data, Installed) Upd_Eq_Compensator_Reactive_Situation(Id, Situation, Data, Installed, ibl_Id_Un_Consumer))

                            Call Reverse_Dmv_Message(lbln_Executado_Sucesso, iStable_Name, lbl_Ctrl_Ids_Dmv, lbl_Ctrl_Ids_Sub_Dmv)

                        Case CO_Table_Conjunto_Medicao.Replace("`", "") & "_dmv"

                            ' The measuring set is tied to the consumer unit read from the row.
                            ibl_Id_Un_Consumer = .SelectedRows.Item(0).Cells(CO_Column_Id_Un_Consumidor).Value

                            lbln_Executado_Sucesso = Reverse_Dmv_Item(DataGridView_Owner, lbl_Ctrl_Ids_Sub_Dmv, "conjunto_medicao", Id_Eq_Meterage_Situation_Installed, Id_Eq_Meterage_Situation_In_Warehouse,
                                                                      Function(Id, Situation, Data, Installed) Upd_Conjunct_Meterage_Situation(Id, Situation, Data, Installed, ibl_Id_Un_Consumer))

                            Call Reverse_Dmv_Message(lbln_Executado_Sucesso, iStable_Name, lbl_Ctrl_Ids_Dmv, lbl_Ctrl_Ids_Sub_Dmv)

                    End Select

                End If


            End If

        End With

    End Sub

    ''' <summary>
    ''' Função que busca Id de Sub
    ''' </summary>
    ''' <param name="DataGridView_Owner"></param>
    ''' <param name="Id"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Get_Id_Sub_Dmv(ByRef DataGridView_Owner As DataGridView, ByVal Id As Double) As Double

        ' Returns 0 when the grid has no rows or when no row names Id as its parent.
        Get_Id_Sub_Dmv = 0

        With DataGridView_Owner
            If .Rows.Count > 0 Then
                For Each Row As DataGridViewRow In .Rows
                    ' A non-numeric id_parent counts as 0. With an Id of 0, a row whose parent
                    ' cell is blank would therefore match.
                    If IIf(IsNumeric(Row.Cells("id_parent").Value), Row.Cells("id_parent").Value, 0) = Id Then
                        ' The scan is linear, and the first matching row wins even if several rows
                        ' share the same parent.
                        Get_Id_Sub_Dmv = Row.Cells("id").Value
                        Exit For
                    End If
                Next
            End If
        End With

    End Function

    ''' <summary>
    ''' Função que verifica se o texto contém somente dígitos de 0 a 9
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Is_Digits_Only(ByVal Value As String) As Boolean
        ' Nothing and empty strings are rejected, so a blank field never counts as digits.
        If Value Is Nothing OrElse Value.Length = 0 Then Return False
        For Each c As Char In Value
            ' Only the ASCII characters 0 to 9 pass. For example, "-1" and "1.5" fail here even
            ' though IsNumeric accepts them.
            If c < "0"c OrElse c > "9"c Then Return False
        Next
        Return True
    End Function

#End Region

End Class
