Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head

'// Construtor, carga, validação, eventos e gravação da movimentação de conjunto de medição (como na de regulador).
Partial Public Class Frm_Movimento_Conjunto_Medicao_Dmv

#Region "Construtor e carga"

    ''' <summary>
    ''' Parameters_Forms may be Nothing; then every field keeps its default, and Load sees an empty
    ''' Rule_Mov. An empty or unknown rule matches no case in Load, leaves both date pickers
    ''' enabled, and on save is treated like a replacement, with both sides and both dates.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        InitializeComponent()
        If Not IsNothing(Parameters_Forms) Then
            '// Id_Old é o conjunto a retirar, Id o conjunto a instalar; a unidade consumidora vem de quem abriu.
            ilng_id_conjunct_meterage_old = Val(Parameters_Forms.Id_Old & "")
            ilng_id_conjunct_meterage_new = Parameters_Forms.Id
            istr_type_mov_eq = Parameters_Forms.Rule_Mov
            ' Load uses this date only when its year is past 1900. Otherwise, for example with a
            ' default Date of year 1, it uses the server's clock.
            idte_moviment = Parameters_Forms.Dt_Movimento
            ' This is the name of the owner's method that FormClosing calls by name with this
            ' window. Frm_Gerenciador passes "Method_Exclude_Form_List", which removes the
            ' window's item from its Janelas menu.
            istr_Method_Exclude_Form_List = Parameters_Forms.Method_Exclude_Form_List
            ' These boxes are filled before Load runs, because Load reads Txt_Sequencia_Os to look
            ' up the service order and Txt_Id_Un_Consumidor to fill in missing regions.
            Txt_Sequencia_Os.Text = Parameters_Forms.Id_Sequencia_Os
            Txt_Id_Os_Comercial.Text = Parameters_Forms.Protocol
            Txt_Id_Sub_Os_Comercial.Text = Parameters_Forms.SubProtocol
            Txt_Id_Un_Consumidor.Text = Parameters_Forms.Id_Un_Consumer
            Txt_Ds_Un_Consumidor.Text = Parameters_Forms.Ds_Un_Consumer
        End If
    End Sub

    Private Sub Frm_Movimento_Conjunto_Medicao_Dmv_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The server time is read once, up front, as the fallback date for both pickers.
        Dim ldte_Now As Date = Falcon_Sup.Clas_MySQL.Get_Date_Hour_MySQL()

        ' The access checks come before anything is filled in. On failure, the Close button's
        ' click closes the window, which runs FormClosing (the owner callback) and FormClosed
        ' (Dispose), and Exit Sub skips the rest of Load.
        If Not IsValid_Acess_Profile_Mov(istr_type_mov_eq) Then
            MessageBox.Show(Message_Mov_Acess_Profile_Denied, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            Exit Sub
        End If
        ' The logged-in user needs a row in the collaborator table whose `id_user` equals
        ' Usuario.Id.
        If Not Valid_Registry_Table("`id`", CO_Table_Colaborador, "`id_user` = " & Usuario.Id, Integracao.BD_Falcon) Then
            MessageBox.Show(Message_Register_Collaborator, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            Exit Sub
        End If

        ' The flag stays False while Load fills the fields from code, so the LostFocus, GotFocus,
        ' TextChanged and ValueChanged handlers do nothing. It turns True only on the last line of
        ' Load, so an early exit leaves it False.
        ibln_control_search = False
        If Owner IsNot Nothing Then Icon = Owner.Icon

        '// Os conjuntos antigo e novo, e a região de cada lado (a da unidade consumidora quando o conjunto não tem).
        If ilng_id_conjunct_meterage_old > 0 Then Txt_Id_Conjunto_Medicao_Old.Text = ilng_id_conjunct_meterage_old
        ' The ids are placed in their boxes before the set lookup on the next line.
        If ilng_id_conjunct_meterage_new > 0 Then Txt_Id_Conjunto_Medicao.Text = ilng_id_conjunct_meterage_new
        Localizar_Dados_Conjunto_Medicao()
        For Each ltxt_Region As TextBox In {Txt_Id_Regiao_Old, Txt_Id_Regiao}
            ' A side whose region is still 0 takes `id_regiao` from the consumer unit's row,
            ' defaulting to 0. For example, with no region on the old set and unit 45,
            ' Txt_Id_Regiao_Old gets unit 45's region. Without a unit, the region stays empty.
            If Val(ltxt_Region.Text) = 0 AndAlso Val(Txt_Id_Un_Consumidor.Text) > 0 Then
                ltxt_Region.Text = Get_Value_Field_Table("`id_regiao`", CO_Table_Un_Consumidor, "`id` = " & Val(Txt_Id_Un_Consumidor.Text), 0, Integracao.BD_Falcon, False, False)
            End If
        Next

        '// Instalação: sem conjunto a retirar nem laudo; retirada: o novo travado; troca: exige o conjunto a retirar.
        Select Case istr_type_mov_eq
            ' Installation clears the old set's boxes even when the caller passed Id_Old, so no
            ' set to remove ever reaches the save.
            Case CO_Rule_Mov_Eq_Install
                Text &= " - Instalação"
                Txt_Id_Conjunto_Medicao_Old.Clear()
                Txt_Ds_Conjunto_Medicao_Old.Clear()
                Txt_Id_Laudo_Almox.ReadOnly = True
                Txt_Id_Laudo_Almox.TabStop = False
                Btn_Localiza_Outro_Laudo.Enabled = False
            ' Removal keeps the new set's id on screen but locks it, and disables its search and
            ' registration buttons.
            Case CO_Rule_Mov_Eq_Remove
                Text &= " - Retirada / Desativação"
                Txt_Id_Conjunto_Medicao.ReadOnly = True
                Btn_Localiza_Conjunto_Medicao.Enabled = False
                Btn_Cadastro_Conjunto_Medicao.Enabled = False
            Case CO_Rule_Mov_Eq_Replace
                Text &= " - Substituição"
        End Select
        ' Installation enables only the install date and removal only the removal date; a
        ' replacement enables both.
        Dtp_Dt_Instalacao.Enabled = istr_type_mov_eq <> CO_Rule_Mov_Eq_Remove
        Dtp_Dt_Retirada.Enabled = istr_type_mov_eq <> CO_Rule_Mov_Eq_Install
        '// Aberta pelo menu, sem conjunto dado, o conjunto a retirar (retirada e troca) é digitado.
        Txt_Id_Conjunto_Medicao_Old.ReadOnly = istr_type_mov_eq = CO_Rule_Mov_Eq_Install
        ' TabStop follows ReadOnly, so Enter and Tab navigation skip the old set's box during an
        ' installation.
        Txt_Id_Conjunto_Medicao_Old.TabStop = Not Txt_Id_Conjunto_Medicao_Old.ReadOnly

        ' IIf evaluates both branches, but only the chosen one is assigned; both pickers receive
        ' the same date.
        Dtp_Dt_Instalacao.Value = IIf(Year(idte_moviment) > 1900, idte_moviment, ldte_Now)
        Dtp_Dt_Retirada.Value = IIf(Year(idte_moviment) > 1900, idte_moviment, ldte_Now)
        ' When an order sequence was passed in, that order is looked up now, because its LostFocus
        ' lookup is off while the flag is False.
        If Val(Txt_Sequencia_Os.Text) > 0 Then Localizar_Os_Comercial(Val(Txt_Sequencia_Os.Text), 0, 0)

        Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Principal
        Txt_Sequencia_Os.Select()
        Txt_Sequencia_Os.SelectAll()
        ' From here on, the field handlers react to the user.
        ibln_control_search = True
    End Sub

    Private Sub Frm_Movimento_Conjunto_Medicao_Dmv_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The window disposes itself once closed, so it cannot be shown again.
        If Owner IsNot Nothing Then Owner.BringToFront()
        Dispose()
    End Sub

    Private Sub Frm_Movimento_Conjunto_Medicao_Dmv_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The `& ""` lets a Nothing name count as empty, which skips the callback. CallByName is
        ' late-bound, so the owner must have a public method of that name that takes the form.
        If Owner IsNot Nothing AndAlso (istr_Method_Exclude_Form_List & "").Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub

    '// Ctrl+S grava, Ctrl+F e Esc fecham, Enter passa ao próximo campo.
    Private Sub Frm_Movimento_Conjunto_Medicao_Dmv_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Enter moves focus forward through controls that are tab stops, including nested ones,
        ' without wrapping back to the first control.
        If e.Control AndAlso e.KeyCode = Keys.S Then
            e.SuppressKeyPress = True : Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
        ElseIf (e.Control AndAlso e.KeyCode = Keys.F) OrElse (Not e.Control AndAlso e.KeyCode = Keys.Escape) Then
            e.SuppressKeyPress = True : Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
        ElseIf Not e.Control AndAlso e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True : SelectNextControl(ActiveControl, True, True, True, False)
        End If
    End Sub

#End Region

#Region "Barra de Opções"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        ' Close raises FormClosing (owner callback) and then FormClosed (Dispose).
        Close()
    End Sub

    '// Grava a movimentação pela regra do Falcon_Dic; inconsistências abertas na validação a recusam.
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' Only the two flags drive the save. Installation gives Install = True and Remove = False,
        ' removal the opposite, and replacement True for both. lstr_Process picks the matching
        ' word, "instalação", "retirada" or "troca", for the result message.
        Dim lbln_Return As Boolean = True
        Dim lbln_Install As Boolean = istr_type_mov_eq <> CO_Rule_Mov_Eq_Remove
        Dim lbln_Remove As Boolean = istr_type_mov_eq <> CO_Rule_Mov_Eq_Install
        Dim lstr_Process As String = IIf(istr_type_mov_eq = CO_Rule_Mov_Eq_Install, "instalação", IIf(istr_type_mov_eq = CO_Rule_Mov_Eq_Remove, "retirada", "troca"))

        Try
            ' Only Txt_Analise_Requisicao blocks the save. Warnings in Txt_Analise_Laudo do not
            ' stop it; they are passed along with the save.
            If Txt_Analise_Requisicao.Text.Trim.Length > 0 Then
                MessageBox.Show("Existe inconsistências a serem resolvidas!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Validacao
                Exit Sub
            ElseIf CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) <= 0 Then
                MessageBox.Show("Não foi selecionado o período do patrimônio!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            '// Uma data fora do período do patrimônio só é gravada se o usuário confirmar.
            If (lbln_Install AndAlso Not IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Instalacao.Value.Date, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text))) OrElse
               (lbln_Remove AndAlso Not IsValid_Dmv_Period_Date_Patrimony(Dtp_Dt_Retirada.Value.Date, CDate(Txt_Dt_Inicio.Text), CDate(Txt_Dt_Termino.Text))) Then
                lbln_Return = (MessageBox.Show(Message_Dmv_Period_Date_Patrimony & vbCrLf & vbCrLf & "Deseja continuar mesmo assim?", Default_MessageBox_System,
                                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes)
            End If

            '// Instalação: só o novo; retirada: só o antigo (com a desativação); troca: os dois.
            If lbln_Return Then
                ' The side not involved gets 0 or Nothing. For example, removing set 12 with
                ' motive 4 passes new 0 and old 12, no install date, the removal date, install
                ' motive 0 and removal motive 4, and deactivation only if checked. The Boolean
                ' result chooses the message below.
                lbln_Return = Add_Conjunct_Meterage_Dmv(IIf(lbln_Install, Val(Txt_Id_Conjunto_Medicao.Text), 0), IIf(lbln_Remove, Val(Txt_Id_Conjunto_Medicao_Old.Text), 0),
                                                        Val(Txt_Id_Un_Consumidor.Text), IIf(lbln_Install, Dtp_Dt_Instalacao.Value, Nothing), IIf(lbln_Remove, Dtp_Dt_Retirada.Value, Nothing),
                                                        istr_type_mov_eq, IIf(lbln_Install, Val(Txt_Id_Tipo_Motivo_Movimento.Text), 0), IIf(lbln_Remove, Val(Txt_Id_Tipo_Motivo_Movimento.Text), 0),
                                                        lbln_Remove AndAlso Chk_Desativa.Checked, Val(Txt_Id_Regiao.Text), Val(Txt_Id_Regiao_Old.Text), Txt_Observacao.Text,
                                                        Val(Txt_Sequencia_Os.Text), Val(Txt_Id_Os_Comercial.Text), Val(Txt_Id_Sub_Os_Comercial.Text), Val(Txt_Id_Pat.Text),
                                                        Val(Txt_Id_Pat_Det.Text), Val(Txt_Id_Pat_Det_Old.Text), Val(Txt_Id_Laudo_Almox.Text), Txt_Ds_Laudo_Almox.Text,
                                                        Val(Txt_Id_Saida_Almox.Text), Txt_Ds_Saida_Almox.Text, Txt_Analise_Laudo.Text, Txt_Parecer.Text)
            End If

            If lbln_Return Then
                MessageBox.Show("Processo de " & lstr_Process & ", realizada com sucesso!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' A successful save closes the window; a failed one leaves it open for another
                ' try.
                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            Else
                MessageBox.Show("Processo de " & lstr_Process & ", não foi bem sucedido!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            With Falcon_Sup.Clas_MySQL.Adodb_Connection
                ' The last error recorded on the shared ADODB connection is shown when there is
                ' one; otherwise the exception's own message is shown.
                MessageBox.Show("Erro: " & If(.Errors.Count > 0, .Errors(.Errors.Count - 1).Description, ex.Message), Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End With
        End Try
    End Sub

#End Region

#Region "Validação e laudo"

    '// O conjunto a retirar precisa estar no laudo e o conjunto a instalar na requisição do almoxarifado.
    Private Sub Valida_Informacao()
        Dim ldbl_Material_Old As Double = Val(Txt_Id_Material_Almox_Old.Text)
        Dim ldbl_Material_New As Double = Val(Txt_Id_Material_Almox_New.Text)

        ' Both analysis boxes are rebuilt from nothing on each call, so they reflect only the
        ' current fields.
        Txt_Analise_Requisicao.Clear()
        Txt_Analise_Laudo.Clear()

        ' The old side is checked only when there is a set to remove. A missing laudo or material
        ' stops at the first warning. Otherwise both grid checks run and may each add a warning.
        If Val(Txt_Id_Conjunto_Medicao_Old.Text) > 0 Then
            If Val(Txt_Id_Laudo_Almox.Text) <= 0 Then
                Set_Valid(Txt_Analise_Laudo, "Não foi informado o laudo do almoxarifado.")
            ElseIf ldbl_Material_Old <= 0 Then
                Set_Valid(Txt_Analise_Laudo, "Não existe relacionamento do conjunto de medição com o código do material no almoxarifado.")
            Else
                If Not Exists_Material(Dwg_Laudo_Det_Almox, "id_material_origem", ldbl_Material_Old, False) Then Set_Valid(Txt_Analise_Laudo, "O código do material do conjunto de medição a retirar não existe no laudo.")
                ' With an empty laudo grid, the check above passes and this one is False, so no
                ' deactivation warning appears. This warning goes to the requisition box, so
                ' unlike the laudo warnings it blocks saving until Desativa is checked.
                If Exists_Material(Dwg_Laudo_Det_Almox, "id_material_origem", ldbl_Material_Old, True) AndAlso Not Chk_Desativa.Checked Then
                    Set_Valid(Txt_Analise_Requisicao, "O material no laudo foi para desativação, você precisa marcar o campo desativa!")
                End If
            End If
        End If

        ' The new side mirrors the old one against the requisition grid, and its warnings always
        ' block saving.
        If Val(Txt_Id_Conjunto_Medicao.Text) > 0 Then
            If Val(Txt_Id_Saida_Almox.Text) <= 0 Then
                Set_Valid(Txt_Analise_Requisicao, "Não foi informado a requisição do almoxarifado.")
            ElseIf ldbl_Material_New <= 0 Then
                Set_Valid(Txt_Analise_Requisicao, "Não existe relacionamento do conjunto de medição com o código do material no almoxarifado.")
            ElseIf Not Exists_Material(Dwg_Saida_Det_Almox, "id_material", ldbl_Material_New, False) Then
                Set_Valid(Txt_Analise_Requisicao, "O código do material do conjunto de medição a instalar não existe na requisição.")
            End If
        End If

        ' The report text is rebuilt after every validation, because the deactivation choice
        ' changes its wording.
        Set_Text_Laudo()
    End Sub

    '// Material na grade (grade vazia aceita qualquer um); com pDeactivation, a linha também manda o material para desativação ("ms"), o que a grade vazia não diz.
    Private Function Exists_Material(ByVal pGrid As DataGridView, ByVal pColumn As String, ByVal pId As Double, ByVal pDeactivation As Boolean) As Boolean
        ' For example, an empty grid gives True for a plain check and False for a deactivation
        ' check.
        If pGrid.Rows.Count = 0 Then Return Not pDeactivation
        For Each lRow As DataGridViewRow In pGrid.Rows
            ' AndAlso binds tighter than OrElse, so a plain check needs only the id to match. A
            ' deactivation check also needs both destination cells, compared in lowercase. A null
            ' cell becomes "" and Val gives 0. The grid's new row is skipped.
            If Not lRow.IsNewRow AndAlso Val(lRow.Cells(pColumn).Value & "") = pId AndAlso
               (Not pDeactivation OrElse (lRow.Cells("destino").Value & "").ToLower = "desativação" AndAlso (lRow.Cells("almox_destino").Value & "").ToLower = "ms") Then Return True
        Next
        Return False
    End Function

    '// Laudo: avisos numa linha, separados por ";"; requisição: um aviso por linha.
    Private Sub Set_Valid(ByVal pBox As TextBox, ByVal Message As String)
        ' For example, the laudo box "" becomes " - A" and then " - A; - B", while the requisition
        ' box becomes " - A", a line break, and " - B". Text holding only spaces counts as empty.
        pBox.Text &= IIf(pBox.Text.Trim.Length > 0, IIf(pBox Is Txt_Analise_Laudo, ";", vbCrLf), "") & " - " & Message
        pBox.Refresh()
    End Sub

    '// Parecer do laudo montado dos campos, refeito a cada mudança, quando há motivo.
    Private Sub Set_Text_Laudo()
        ' With no motive, the report keeps whatever text it already had.
        If Val(Txt_Id_Tipo_Motivo_Movimento.Text) <= 0 Then Exit Sub
        ' This is the old set's install date, or 1900-01-01 when no row matches, including old id
        ' 0.
        Dim ldte_Install As Date = Get_Value_Field_Table("`dt_instalacao`", CO_Table_Conjunto_Medicao, "`id` = " & Val(Txt_Id_Conjunto_Medicao_Old.Text), "1900-01-01", Integracao.BD_Falcon, False, False)
        ' Motive 6, or a checked Desativa box, reads the description of movement-type row 3;
        ' anything else reads row 2. The description appears in lowercase in the sentence.
        Dim lstr_Movement As String = Get_Value_Field_Table("descricao", CO_Table_Tipo_Eq_Movimento, "`id` = " & IIf(Val(Txt_Id_Tipo_Motivo_Movimento.Text) = 6 OrElse Chk_Desativa.Checked, 3, 2),
                                                            "", Integracao.BD_Falcon, False, False)

        ' Only the digits of the old serial are kept. Both dates use dd/MM/yyyy, and the date
        ' shown is the removal picker's value.
        Txt_Parecer.Text = "O conjunto de medição com o número de série " & Numeric_Only(Txt_Nr_Serie_Old.Text) & " ( " & Txt_Ds_Conjunto_Medicao_Old.Text.Trim &
                           " ), sendo a última movimentação de instalação em " & Format(ldte_Install, "dd/MM/yyyy") & " no perímetro " & Txt_Ds_Regiao_Old.Text.ToLower &
                           ", vinculado ao código do almoxarifado " & Txt_Id_Material_Almox_Old.Text & " ( " & Txt_Ds_Material_Almox_Old.Text.Trim & " ), foi " & lstr_Movement.ToLower &
                           " em " & Format(Dtp_Dt_Retirada.Value, "dd/MM/yyyy") & " pelo motivo ( " & Txt_Ds_Tipo_Motivo_Movimento.Text.ToLower & " ). Realizado pela ordem de serviço de número " &
                           Txt_Sequencia_Os.Text & ", com protocolo ( " & Txt_Id_Os_Comercial.Text & " - " & Txt_Id_Sub_Os_Comercial.Text & "), serviço solicitado " & Txt_Class_Comercial.Text &
                           ". Registrado no patrimônio de referênccia (" & Txt_Ds_Pat.Text & ") com tipo ( " & Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Text & " ) na ordem " &
                           Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Text & " e sub-ordem " & Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Text & "."
    End Sub

#End Region

#Region "Botões Localizar e Cadastros"

    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Pat.Click, Btn_Localiza_Conjunto_Medicao.Click, Btn_Localiza_Tipo_Motivo_Movimento.Click
        ' One shared search serves all three buttons; the sender tells which field is being
        ' searched.
        Search_Sub_Table_Click(Me, sender, "", "", "", False)
    End Sub

    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ult_Tipo_Motivo_Movimento.Click, Btn_Reg_Pri_Tipo_Motivo_Movimento.Click,
        Btn_Reg_Prox_Tipo_Motivo_Movimento.Click, Btn_Reg_Ant_Tipo_Motivo_Movimento.Click
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.name, False, "", True, True, False, False, ""), "", "", Nothing)
        ' Stepping through motives changes the motive, so the report text is rebuilt.
        Set_Text_Laudo()
    End Sub

    Public Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Pat.Click, Btn_Cadastro_Conjunto_Medicao.Click, Btn_Cadastro_Tipo_Motivo_Movimento.Click
        Dim lcls_Call_Forms As New Falcon_Dic.Clas_Forms.Call_Forms
        ' The id box is the control whose name is the button's name with CO_Button_Registration
        ' replaced by CO_TextBox_Id. If none is found, `?.Text` gives Nothing, IsNumeric is False,
        ' and Id becomes 0.
        Dim ltxt_Id As Control = Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True).FirstOrDefault
        lcls_Call_Forms.Id = IIf(IsNumeric(ltxt_Id?.Text), ltxt_Id?.Text, 0)
        Call_Form(Me, sender, lcls_Call_Forms)
    End Sub

    Private Sub Btn_Localiza_Outro_Laudo_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Outro_Laudo.Click
        ' True asks for another laudo; validation then reruns against the new grid.
        Localizar_Laudo_Almoxarifado(True)
        Valida_Informacao()
    End Sub

#End Region

#Region "Caixas de Texto de Pesquisa"

    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Pat.LostFocus, Txt_Id_Conjunto_Medicao.LostFocus, Txt_Id_Tipo_Motivo_Movimento.LostFocus
        If ibln_control_search Then
            ' A positive id is looked up only if it differs from the value saved on GotFocus. For
            ' example, entering with 5 and leaving with 5 does nothing, while leaving with 7 looks
            ' up 7 in the table named from the box. Zero or non-numeric text clears the related
            ' fields.
            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.Text) Then Localizar_Sub_Tabelas(sender.Text, Normalize_Table_Name(sender.Name))
            Else
                Fields_Clear(Me, sender)
            End If
        End If
    End Sub

    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Pat.KeyDown, Txt_Id_Conjunto_Medicao.KeyDown, Txt_Id_Tipo_Motivo_Movimento.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 finds the search button whose name matches the box's name, with CO_TextBox_Id
            ' replaced by CO_Button_Search, and runs that search.
            Dim lbtn_Search As Control = Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True).FirstOrDefault
            If lbtn_Search IsNot Nothing Then Btn_Localiza_Sub_Tabelas_Click(lbtn_Search, e)
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id_Pat.GotFocus, Txt_Id_Laudo_Almox.GotFocus, Txt_Sequencia_Os.GotFocus, Txt_Id_Saida_Almox.GotFocus,
        Txt_Id_Conjunto_Medicao.GotFocus, Txt_Id_Tipo_Motivo_Movimento.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' This saved value is what LostFocus compares against to skip unchanged ids.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id_Pat.KeyPress, Txt_Id_Laudo_Almox.KeyPress, Txt_Sequencia_Os.KeyPress, Txt_Id_Saida_Almox.KeyPress,
        Txt_Id_Conjunto_Medicao.KeyPress, Txt_Id_Tipo_Motivo_Movimento.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    '// O conjunto a retirar digitado é lido como em Localizar_Dados_Conjunto_Medicao.
    Private Sub Txt_Id_Conjunto_Medicao_Old_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Conjunto_Medicao_Old.LostFocus
        ' The box is editable only for removal and replacement. Every time the user leaves it with
        ' a positive id, the set is reloaded with no check for a change, and validation is rerun.
        If ibln_control_search AndAlso Not sender.ReadOnly AndAlso Val(sender.Text) > 0 Then
            Set_Dmv_Conjunct_Meterage(Me, sender.Text, "Old")
            Valida_Informacao()
        End If
    End Sub

    '// O motivo marcado como "desativa" marca a desativação.
    Private Sub Txt_Id_Tipo_Motivo_Movimento_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Motivo_Movimento.TextChanged
        If ibln_control_search AndAlso IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
            ' This reads the motive's `desativa` flag, False when no row matches. Setting Checked
            ' from code does not raise Chk_Desativa.Click, so validation is not rerun from here.
            Chk_Desativa.Checked = Get_Value_Field_Table("`desativa`", CO_Table_Tipo_Motivo_Movimento, "`id` = " & sender.Text, False, Integracao.BD_Falcon, False, False)
        End If
    End Sub

    Private Sub Txt_Sequencia_Os_LostFocus(sender As Object, e As EventArgs) Handles Txt_Sequencia_Os.LostFocus
        If ibln_control_search AndAlso IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then Localizar_Os_Comercial(sender.Text, 0, 0)
    End Sub

    Private Sub Txt_Id_Laudo_Almox_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Laudo_Almox.LostFocus
        If ibln_control_search AndAlso IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
            ' False looks up the laudo typed in the box; validation then rechecks it against the
            ' set to remove.
            Localizar_Laudo_Almoxarifado(False)
            Valida_Informacao()
        End If
    End Sub

    Private Sub Txt_Id_Saida_Almox_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Saida_Almox.LostFocus
        If ibln_control_search AndAlso IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
            ' The requisition's rows fill the grid that the install-side check reads, so
            ' validation follows at once.
            Localizar_Requisicao_Almoxarifado()
            Valida_Informacao()
        End If
    End Sub

    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(sender As Object, e As EventArgs) Handles Dtp_Dt_Instalacao.ValueChanged, Dtp_Dt_Retirada.ValueChanged
        ' Sending Right moves the picker's edit position to its next date part after each change.
        If ibln_control_search Then SendKeys.Send("{Right}")
    End Sub

    '// A desativação muda o aviso do laudo e o texto do parecer.
    Private Sub Chk_Desativa_Click(sender As Object, e As EventArgs) Handles Chk_Desativa.Click
        ' Click is raised only by the user, not by the motive handler that sets Checked.
        Valida_Informacao()
    End Sub

    Private Sub Txt_Parecer_TextChanged(sender As Object, e As EventArgs) Handles Txt_Parecer.TextChanged
        ' Setting Text raises TextChanged again, and the second pass finds no line break to
        ' remove, so the report stays on one line.
        If ibln_control_search Then sender.Text = sender.Text.ToString.Replace(vbCrLf, "")
    End Sub

#End Region

End Class
