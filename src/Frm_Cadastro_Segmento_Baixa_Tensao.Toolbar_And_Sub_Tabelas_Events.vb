' Event handlers for a low-voltage segment registration form, covering its main toolbar, its
' status bar and the lookup panels for the related tables. Saving runs a chain of cross-field
' checks, then calls the shared Save routine, and afterwards syncs with an owning movement form
' when there is one. The lookup id text boxes share two fields: ibln_control_search gates every
' focus handler, and idbl_ctrl_ids holds the value seen on GotFocus, so a LostFocus search runs
' only when that value has changed. The notable-point and position boxes also fill in node
' coordinates and the distance between them.
Imports System.Windows.Forms
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Rel.mod_Impressao

Imports System.Data.OleDb
Imports Falcon_Sys

Partial Public Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

#Region "Controle da Tabela"

#Region "Gerenciador de Toolbar's"

#Region "Salvar/Excluir"

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure: region against notable point,
    ''' connection phase against transformer, transformer against feeder, feeder against substation,
    ''' the X1+X2+X3 text against the phase type, and finally a length of zero. A length that is not
    ''' numeric counts as zero and is rejected.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim istr_alias As String = String.Empty
        Dim iint_control As Integer = -1
        ' A non-numeric id reads as 0. Because IIf evaluates both branches, the text is never
        ' converted when it is not numeric; the 0 is chosen instead.
        Dim idbl_id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        If Not IsValid_Region_Notable_Point(Txt_Id_Regiao, Txt_Id_Ponto_Notavel_1) Then
            MessageBox.Show(Message_Region_Notable_Point, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf Not IsValid_Type_Connection_Phase_Secondary_Transformer(Txt_Sg_Tipo_Fase_Conexao, Txt_Id_Un_Transformador) Then
            MessageBox.Show(Message_Type_Connection_Phase_Secondary, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf Not IsValid_Transformer_Feeder(Txt_Id_Un_Transformador, Txt_Id_Alimentador) Then
            MessageBox.Show(Message_Transformer_Feeder, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf Not IsValid_Feeder_Substation(Txt_Id_Alimentador, Txt_Id_Subestacao) Then
            MessageBox.Show(Message_Feeder_Substation, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf Not IsValid_Connection_X_Phase_Connection(Txt_X1.Text & Txt_X2.Text & Txt_X3.Text, Txt_Sg_Tipo_Fase_Conexao.Text) Then
            MessageBox.Show(Message_Phase_X_Phase_Connection, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf CDbl(IIf(IsNumeric(Txt_Vl_Comprimento.Text), Txt_Vl_Comprimento.Text, 0)) = 0 Then
            MessageBox.Show("O comprimento não foi informado!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The save runs for any id that is zero or positive. A negative id typed by hand skips the
        ' whole save path without a message.
        If idbl_id = 0 Or idbl_id > 0 Then

            ' The result code decides what follows: 1 continues with the post-save steps, 2 leads
            ' to the reactivation prompt, and any other value does nothing further here.
            iint_control = Save(Me, istr_table_name, idbl_id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

            If iint_control = 1 Then

                ' Txt_Id is read again after Save, not idbl_id, so a new record picks up the id
                ' that Save wrote back into the form.
                If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) > 0 Then
                    Create_Job_Segment_Lower_Voltage(CDbl(Txt_Id.Text), "")
                End If

                If Not IsNothing(icls_Parameters_Forms) Then
                    With icls_Parameters_Forms
                        ' The alias suffix picks which of the owner's segment id fields gets the
                        ' value. With no parameters object, or a Nothing Rule_Alias, the suffix is
                        ' empty.
                        istr_alias = IIf(IsNothing(.Rule_Alias), "", .Rule_Alias)
                    End With
                End If

                If Not Owner Is Nothing Then

                    If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) > 0 Then

                        ' Owner types are matched by form name, so this sync only happens when the
                        ' owner is a Frm_Movimento_Segmento_Baixa_Tensao_Dmv.
                        If Owner.Name = GetType(Frm_Movimento_Segmento_Baixa_Tensao_Dmv).Name Then

                            ' With alias "_2", for example, the owner field written is
                            ' "Txt_Id_Segmento_Baixa_Tensao_2".
                            Set_Value_Field_Id(Owner, "Txt_Id_Segmento_Baixa_Tensao" & istr_alias, CDbl(Txt_Id.Text))

                            ' The owner method is called late-bound through the name held in
                            ' CO_Method_Search_Default_Sub_Tables. It receives the new id and this
                            ' form's table name, so the owner method must accept those two
                            ' arguments.
                            CallByName(Owner, CO_Method_Search_Default_Sub_Tables, CallType.Method, New Object() {CDbl(Txt_Id.Text), istr_table_name})

                        End If

                    End If

                End If

                Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                ' After a successful save the record is no longer new. The installation and
                ' immobilization dates are locked, so they can be set only before the first save.
                ibln_ctrl_new = False
                Me.Dtp_Dt_Instalacao.Enabled = False
                Me.Dtp_Dt_Imobilizacao.Enabled = False

                ' When opened from the movement form, this form closes itself through its own
                ' Close button right after saving, so that button's handler runs.
                If Not Owner Is Nothing AndAlso Owner.Name = GetType(Frm_Movimento_Segmento_Baixa_Tensao_Dmv).Name Then
                    Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    Exit Sub
                End If

            ElseIf iint_control = 2 Then

                If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                    ' Reactivation reuses idbl_id, which was read before Save. A record typed in
                    ' with id 0 is therefore reactivated with id 0.
                    If Save_Reactivate(New String() {istr_table_name}, idbl_id, "", "") Then

                        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                    End If

                End If

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' Toolbar state is reset only when Exclude reports success. A non-numeric id is passed as
        ' 0.
        If Exclude(Me, istr_table_name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

#End Region

#Region "Localizar"

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        ' One handler serves five buttons. The lower-cased sender name is matched against each
        ' manager constant in turn, and the first match wins.
        Dim istr_sender_name As String = sender.Name.ToString.ToLower

        If istr_sender_name.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_table_name, istr_criterion_owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf istr_sender_name.Contains(CO_Btn_Manager_Next) Then
            ' Next starts from the current id, or from 0 when the box is not numeric.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf istr_sender_name.Contains(CO_Btn_Manager_Previous) Then
            ' Previous falls back to 1 instead of 0. An empty id box therefore asks for the record
            ' before id 1.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf istr_sender_name.Contains(CO_Btn_Manager_First) Then
            ' First and Last ignore the current id and always pass 0.
            Localizar(0, CO_Navigate_First)
        ElseIf istr_sender_name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If

        istr_sender_name = Nothing

    End Sub

#End Region

#Region "Imprimir"

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        ' The listing printout covers this form's table through the BD_Falcon integration entry.
        Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_table_name, "", False)

    End Sub

#End Region

#Region "Atualizar"

    Private Sub Tsp_Barra_Opcoes_Tsb_Atualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Atualizar.Click

        ' A refresh is only attempted for a positive id. An empty or zero id shows an information
        ' message instead.
        If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) > 0 Then

            Localizar(CDbl(Txt_Id.Text), CO_Navigate_Broad)

        Else

            MessageBox.Show("Você precisa ter um segmento de baixa tensão informado!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

#End Region

#Region "Padrão"
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        Dim idbl_id As Double

        ' Marking a record as the default needs a numeric, positive id. Otherwise the click does
        ' nothing, without a message.
        If IsNumeric(Txt_Id.Text) Then

            idbl_id = Convert.ToDouble(Txt_Id.Text)
            If idbl_id > 0 Then
                Set_Default_Registry(istr_table_name, idbl_id, "", "")
            End If

        End If


    End Sub

#End Region

#Region "Dividir"
    Private Sub Tsp_Barra_Opcoes_Tsb_Dividir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Dividir.Click
        ' The divide dialog is disposed when the Using block ends. Only an OK result reloads the
        ' current record and reinitializes the toolbar for the owner criterion.
        Using fo_dividir = New Falcon_Sys.Frm_Divide_Segment_Notable_Point

            If fo_dividir.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Localizar(Convert.ToDouble(Txt_Id.Text), CO_Navigate_Broad)
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_criterion_owner)
            End If
        End Using
    End Sub

#End Region

#End Region

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit trail for the current id, or for id 0
        ' when the box is not numeric.
        Visualize_Audit(Me, istr_table_name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub

#End Region

#Region "Controles de Areas de Sub-Tabelas"

#Region "Localizar"


    Public Sub Btn_Localiza_Sub_Tabelas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Localiza_Conjunto_Eletrico.Click, Btn_Localiza_Tipo_Fase_Conexao.Click, Btn_Localiza_Alimentador.Click, Btn_Localiza_Tipo_Jumper_Segmento.Click, Btn_Localiza_Subestacao.Click, Btn_Localiza_Proprietario.Click, Btn_Localiza_Tipo_Natureza_Segmento.Click, Btn_Localiza_Regiao.Click, Btn_Localiza_Segmento_Condutor.Click, Btn_Localiza_Un_Transformador.Click, Btn_Localiza_Un_Seccionador.Click, Btn_Localiza_Tipo_Instalacao.Click, Btn_Localiza_Tipo_Fases_Polos.Click, Btn_Localiza_Tipo_Trecho_Segmento.Click, Btn_Localiza_Situacao_Segmento_Baixa_Tensao.Click
        ' Every lookup button shares this handler. The criterion for the sub-table search is built
        ' from the sender, so each button gets its own filter.
        Search_Sub_Table_Click(Me, sender, Get_Criterion_Segmento_Baixa_Tensao_Search_Sub_Tables(Me, sender), "", "", False)
    End Sub

#End Region

#Region "Cadastro"

    Private Sub Btn_Cadastro_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cadastro_Conjunto_Eletrico.Click, Btn_Cadastro_Tipo_Fase_Conexao.Click, Btn_Cadastro_Alimentador.Click, Btn_Cadastro_Tipo_Jumper_Segmento.Click, Btn_Cadastro_Proprietario.Click, Btn_Cadastro_Subestacao.Click, Btn_Cadastro_Regiao.Click, Btn_Cadastro_Tipo_Natureza_Segmento.Click, Btn_Cadastro_Un_Transformador.Click, Btn_Cadastro_Segmento_Condutor.Click, Btn_Cadastro_Un_Seccionador.Click, Btn_Cadastro_Tipo_Instalacao.Click, Btn_Cadastro_Tipo_Fases_Polos.Click, Btn_Cadastro_Tipo_Trecho_Segmento.Click, Btn_Cadastro_Situacao_Segmento_Baixa_Tensao.Click

        Dim ctl_parametros As New Call_Forms
        Dim ctl_txt_id As TextBox = Nothing

        ' The id text box is found by taking the button's name and swapping the
        ' registration-button marker for the id-textbox marker, searching child containers as
        ' well. If several controls match, the last one found is used.
        For Each ctl As TextBox In Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)

            If TypeOf ctl Is TextBox Then
                ctl_txt_id = ctl
            End If

        Next

        ' The registration form opens on the id currently in the lookup box, or on 0 when that box
        ' is not numeric, with the same criterion the lookup search uses.
        ctl_parametros.Id = CDbl(IIf(IsNumeric(ctl_txt_id.Text), ctl_txt_id.Text, 0))
        ctl_parametros.Criterion_Owner = Get_Criterion_Segmento_Baixa_Tensao_Search_Sub_Tables(Me, sender)

        Call_Form(Me, sender, ctl_parametros)

    End Sub

#End Region

#Region "Navegação"

    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Reg_Ult_Regiao.Click, Btn_Reg_Ult_Conjunto_Eletrico.Click, Btn_Reg_Pri_Conjunto_Eletrico.Click, Btn_Reg_Pri_Regiao.Click, Btn_Reg_Prox_Conjunto_Eletrico.Click, Btn_Reg_Ant_Conjunto_Eletrico.Click, Btn_Reg_Prox_Regiao.Click, Btn_Reg_Ult_Alimentador.Click, Btn_Reg_Ult_Tipo_Fase_Conexao.Click, Btn_Reg_Pri_Alimentador.Click, Btn_Reg_Pri_Tipo_Fase_Conexao.Click, Btn_Reg_Prox_Tipo_Fase_Conexao.Click, Btn_Reg_Prox_Alimentador.Click, Btn_Reg_Ant_Tipo_Fase_Conexao.Click, Btn_Reg_Ant_Alimentador.Click, Btn_Reg_Ult_Tipo_Jumper_Segmento.Click, Btn_Reg_Pri_Tipo_Jumper_Segmento.Click, Btn_Reg_Prox_Tipo_Jumper_Segmento.Click, Btn_Reg_Ant_Tipo_Jumper_Segmento.Click, Btn_Reg_Ant_Proprietario.Click, Btn_Reg_Ant_Regiao.Click, Btn_Reg_Prox_Proprietario.Click, Btn_Reg_Ult_Subestacao.Click, Btn_Reg_Pri_Subestacao.Click, Btn_Reg_Prox_Subestacao.Click, Btn_Reg_Ant_Subestacao.Click, Btn_Reg_Pri_Proprietario.Click, Btn_Reg_Ult_Tipo_Natureza_Segmento.Click, Btn_Reg_Pri_Tipo_Natureza_Segmento.Click, Btn_Reg_Prox_Tipo_Natureza_Segmento.Click, Btn_Reg_Ant_Tipo_Natureza_Segmento.Click, Btn_Reg_Ult_Proprietario.Click, Btn_Reg_Ult_Un_Transformador.Click, Btn_Reg_Ult_Segmento_Condutor.Click, Btn_Reg_Pri_Un_Transformador.Click, Btn_Reg_Prox_Un_Transformador.Click, Btn_Reg_Ant_Un_Transformador.Click, Btn_Reg_Pri_Segmento_Condutor.Click, Btn_Reg_Prox_Segmento_Condutor.Click, Btn_Reg_Ant_Segmento_Condutor.Click, Btn_Reg_Ant_Un_Seccionador.Click, Btn_Reg_Prox_Un_Seccionador.Click, Btn_Reg_Pri_Un_Seccionador.Click, Btn_Reg_Ult_Un_Seccionador.Click, Btn_Reg_Ult_Tipo_Instalacao.Click, Btn_Reg_Pri_Tipo_Instalacao.Click, Btn_Reg_Prox_Tipo_Instalacao.Click, Btn_Reg_Ant_Tipo_Instalacao.Click, Btn_Reg_Ult_Tipo_Fases_Polos.Click, Btn_Reg_Pri_Tipo_Fases_Polos.Click, Btn_Reg_Prox_Tipo_Fases_Polos.Click, Btn_Reg_Ant_Tipo_Fases_Polos.Click, Btn_Reg_Ult_Tipo_Trecho_Segmento.Click, Btn_Reg_Pri_Tipo_Trecho_Segmento.Click, Btn_Reg_Prox_Tipo_Trecho_Segmento.Click, Btn_Reg_Ant_Tipo_Trecho_Segmento.Click, Btn_Reg_Ant_Situacao_Segmento_Baixa_Tensao.Click, Btn_Reg_Prox_Situacao_Segmento_Baixa_Tensao.Click, Btn_Reg_Ult_Situacao_Segmento_Baixa_Tensao.Click, Btn_Reg_Pri_Situacao_Segmento_Baixa_Tensao.Click
        ' The target id box name is built as CO_TextBox_Id, an underscore, and the table name
        ' derived from the button's name. That name drives which fields are collected for the
        ' navigation to fill.
        Dim ctl_fields() As Control = Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, True, False, CO_TextBox_Id & "_" & Normalize_Table_Name_Special(sender.Name))

        Navigate_Sub_Tables(sender, ctl_fields, Get_Criterion_Segmento_Baixa_Tensao_Search_Sub_Tables(Me, sender), "", Nothing)

        ' Conductor-segment navigation also reloads the extra conductor data, because those values
        ' depend on the newly selected conductor.
        If Normalize_Table_Name_Special(sender.Name.ToString) = CO_Table_Segmento_Condutor Then
            Localizar_Dados_Segmento_Condutor()
        End If

    End Sub

#End Region

#Region "Caixas de Texto"

#Region "Lost Focus"

    Private Sub Txt_Id_Sub_Tabelas_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Conjunto_Eletrico.LostFocus, Txt_Id_Tipo_Fase_Conexao.LostFocus, Txt_Id_Alimentador.LostFocus, Txt_Id_Tipo_Jumper_Segmento.LostFocus, Txt_Id_Distribuidora.LostFocus, Txt_Id_Subestacao.LostFocus, Txt_Id_Segmento_Condutor.LostFocus, Txt_Id_Regiao.LostFocus, Txt_Id_Tipo_Natureza_Segmento.LostFocus, Txt_Id_Proprietario.LostFocus, Txt_Id_Un_Transformador.LostFocus, Txt_Posicao_1.LostFocus, Txt_Id_Ponto_Notavel_1.LostFocus, Txt_Posicao_2.LostFocus, Txt_Id_Ponto_Notavel_2.LostFocus, Txt_Id_Un_Seccionador.LostFocus, Txt_Id_Tipo_Instalacao.LostFocus, Txt_Id_Tipo_Fases_Polos.LostFocus, Txt_Id_Tipo_Trecho_Segmento.LostFocus, Txt_Id_Situacao_Segmento_Baixa_Tensao.LostFocus
        Dim ctl_fields() As Control

        ' ibln_control_search gates all lookup-box focus logic. While it is False, leaving a box
        ' triggers no search and no coordinate update.
        If ibln_control_search Then

            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then

                ' idbl_ctrl_ids was captured on GotFocus. Tabbing through a box without changing
                ' its value does not repeat the search.
                If idbl_ctrl_ids <> Convert.ToDouble(sender.Text) Then


                    ' Position boxes are not sub-table ids, so they skip the sub-table search but
                    ' still take part in the notable-point logic below.
                    If Not sender.Name.ToString.ToLower.Contains("posicao") Then

                        ctl_fields = Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, True, False, sender.Name)

                        Search_Sub_Table_LostFocus(Me, sender, ctl_fields, Get_Criterion_Segmento_Baixa_Tensao_Search_Sub_Tables(Me, sender), "")

                    End If

                    ' Notable-point boxes and position boxes both lead here. The backticks are
                    ' stripped from the table constant before it is compared with the control
                    ' name.
                    If sender.Name.ToString.ToLower.Contains(CO_Table_Ponto_Notavel.ToLower.Replace("`", "")) OrElse sender.Name.ToString.ToLower.Contains("posicao") Then

                        ' The "_1" boxes fill the source node: when point 1 and position 1 are
                        ' both positive, the point box is editable, and both source coordinates
                        ' are still zero, the source-node button is clicked. Existing coordinates
                        ' are never overwritten.
                        If sender.Name.ToString.Contains("_1") AndAlso CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_1.Text), Txt_Id_Ponto_Notavel_1.Text, 0)) > 0 AndAlso CInt(IIf(IsNumeric(Txt_Posicao_1.Text), Txt_Posicao_1.Text, 0)) > 0 Then
                            If Not Txt_Id_Ponto_Notavel_1.ReadOnly AndAlso CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) = 0 AndAlso CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) = 0 Then
                                Btn_No_Fonte.PerformClick()
                            End If
                        End If

                        ' The "_2" boxes mirror this for the load node, using Btn_No_Carga and the
                        ' S coordinates.
                        If sender.Name.ToString.Contains("_2") AndAlso CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_2.Text), Txt_Id_Ponto_Notavel_2.Text, 0)) > 0 AndAlso CInt(IIf(IsNumeric(Txt_Posicao_2.Text), Txt_Posicao_2.Text, 0)) > 0 Then
                            If Not Txt_Id_Ponto_Notavel_2.ReadOnly AndAlso CDbl(IIf(IsNumeric(Txt_S_Nox.Text), Txt_S_Nox.Text, 0)) = 0 AndAlso CDbl(IIf(IsNumeric(Txt_S_Noy.Text), Txt_S_Noy.Text, 0)) = 0 Then
                                Btn_No_Carga.PerformClick()
                            End If
                        End If

                        ' The distance is recalculated only when all four coordinates are
                        ' positive. Leaving any of them at 0 keeps the previous distance.
                        If CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_S_Nox.Text), Txt_S_Nox.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_S_Noy.Text), Txt_S_Noy.Text, 0)) > 0 Then
                            Txt_Distancia.Text = Calc_Meters_XY(CDbl(Txt_F_Nox.Text), CDbl(Txt_F_Noy.Text), CDbl(Txt_S_Nox.Text), CDbl(Txt_S_Noy.Text))
                        End If

                    End If

                    ' This check uses Normalize_Table_Name in lower case, while the navigation
                    ' handler uses Normalize_Table_Name_Special, and both compare the result with
                    ' CO_Table_Segmento_Condutor.
                    If Normalize_Table_Name(sender.Name).ToLower = CO_Table_Segmento_Condutor Then
                        Localizar_Dados_Segmento_Condutor()
                    End If

                End If

            End If


        End If

    End Sub

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search Then

            ' Like the lookup boxes, the main id only searches when its value changed since
            ' GotFocus. An empty box is reset to "0" so the other handlers' numeric reads stay
            ' consistent.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then

                If idbl_ctrl_ids <> Convert.ToDouble(sender.text) Then

                    ' An empty navigation mode is passed, so Localizar loads this exact id rather
                    ' than stepping from it.
                    Localizar(Convert.ToDouble(sender.Text), "")

                End If

            ElseIf sender.Text.ToString.Trim.Length = 0 Then

                sender.Text = "0"

            End If

        End If

    End Sub
#End Region

#Region "Got Focus"

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id_Conjunto_Eletrico.GotFocus, Txt_Id_Tipo_Fase_Conexao.GotFocus, Txt_Id_Alimentador.GotFocus, Txt_Id_Tipo_Jumper_Segmento.GotFocus, Txt_Id_Distribuidora.GotFocus, Txt_Id_Subestacao.GotFocus, Txt_Id_Segmento_Condutor.GotFocus, Txt_Id_Regiao.GotFocus, Txt_Id_Tipo_Natureza_Segmento.GotFocus, Txt_Id_Proprietario.GotFocus, Txt_Id_Un_Transformador.GotFocus, Txt_Id.GotFocus, Txt_Id_Ponto_Notavel_1.GotFocus, Txt_Id_Ponto_Notavel_2.GotFocus, Txt_Id_Un_Seccionador.GotFocus, Txt_Id_Tipo_Instalacao.GotFocus, Txt_Id_Tipo_Fases_Polos.GotFocus, Txt_Id_Tipo_Trecho_Segmento.GotFocus, Txt_Id_Situacao_Segmento_Baixa_Tensao.GotFocus, Txt_Posicao_1.GotFocus, Txt_Posicao_2.GotFocus

        If ibln_control_search Then
            ' Selecting all the text lets a typed id replace the old one. The starting value
            ' stored here is what both LostFocus handlers compare against.
            sender.SelectAll()
            idbl_ctrl_ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If

    End Sub

#End Region

#Region "Key Press"

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id_Conjunto_Eletrico.KeyPress, Txt_Id_Tipo_Fase_Conexao.KeyPress, Txt_Id_Alimentador.KeyPress, Txt_Qt_Fios.KeyPress, Txt_Qt_Fases.KeyPress, Txt_Id_Tipo_Jumper_Segmento.KeyPress, Txt_Id_Distribuidora.KeyPress, Txt_Id_Subestacao.KeyPress, Txt_Id_Segmento_Condutor.KeyPress, Txt_Id_Regiao.KeyPress, Txt_Id_Tipo_Natureza_Segmento.KeyPress, Txt_Id_Proprietario.KeyPress, Txt_Id_Un_Transformador.KeyPress, Txt_Id.KeyPress, Txt_Id_Ponto_Notavel_1.KeyPress, Txt_Id_Ponto_Notavel_2.KeyPress, Txt_Id_Un_Seccionador.KeyPress, Txt_Id_Tipo_Instalacao.KeyPress, Txt_Id_Tipo_Fases_Polos.KeyPress, Txt_Id_Tipo_Trecho_Segmento.KeyPress, Txt_Id_Situacao_Segmento_Baixa_Tensao.KeyPress
        ' Every id box and the wire and phase count boxes pass each key through Integer_Only.
        Integer_Only(e.KeyChar)
    End Sub

#End Region

#Region "Key Down"
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id_Conjunto_Eletrico.KeyDown, Txt_Id_Tipo_Fase_Conexao.KeyDown, Txt_Id_Alimentador.KeyDown, Txt_Id_Tipo_Jumper_Segmento.KeyDown, Txt_Id_Distribuidora.KeyDown, Txt_Id_Subestacao.KeyDown, Txt_Id_Segmento_Condutor.KeyDown, Txt_Id_Regiao.KeyDown, Txt_Id_Tipo_Natureza_Segmento.KeyDown, Txt_Id_Proprietario.KeyDown, Txt_Id_Un_Transformador.KeyDown, Txt_Id_Ponto_Notavel_1.KeyDown, Txt_Id_Ponto_Notavel_2.KeyDown, Txt_Id_Un_Seccionador.KeyDown, Txt_Id_Tipo_Instalacao.KeyDown, Txt_Id_Tipo_Fases_Polos.KeyDown, Txt_Id_Tipo_Trecho_Segmento.KeyDown, Txt_Id_Situacao_Segmento_Baixa_Tensao.KeyDown
        Dim ctl_fields As Button = Nothing

        ' F3 in a lookup box acts like its search button. The key is suppressed so it does not
        ' also reach the text box.
        If e.KeyCode = Windows.Forms.Keys.F3 Then
            e.SuppressKeyPress = True

            ' The search button is found by swapping the id-textbox marker in the box's name for
            ' the search-button marker. If no button matches, Nothing is passed on.
            For Each ctl As Button In Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)

                If TypeOf ctl Is Button Then
                    ctl_fields = ctl
                End If

            Next
            ' The search handler is invoked late-bound by the name in
            ' CO_Method_Button_Search_Sub_Tables, with the found button as the sender, so the
            ' handler sees the button and not the text box.
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, New Object() {ctl_fields, e})

        End If

    End Sub
#End Region

#End Region

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Windows.Forms.Keys.F3 Then
            ' On the main id, F3 opens the full record search through the toolbar button, so the
            ' same path runs as for a mouse click.
            e.SuppressKeyPress = True
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

#End Region

End Class
