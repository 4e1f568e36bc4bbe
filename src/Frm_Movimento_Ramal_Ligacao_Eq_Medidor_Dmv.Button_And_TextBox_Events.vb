Imports Falcon_Dic
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head

Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules

Partial Public Class Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form
#Region "Private Declarations"

#End Region 'Fim das declarações

#Region "Procedimentos Sub entre registros"
    ''' <summary>
    ''' Rotina usada disparar a abertura do formulário para edição
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub Btn_Localiza_Ramal_Ligacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Localiza_Ramal_Ligacao.Click
        With sender
            ' Only the connection search adds a criterion, built by
            ' Get_Criterion_Plot_Call_Extesion_Situation_No_Bong. The other lookups pass an empty
            ' one.
            Call Search_Sub_Table_Click(Me, sender, Get_Criterion_Plot_Call_Extesion_Situation_No_Bong(), Integracao.BD_Falcon, "", False)
        End With
    End Sub

    ''' <summary>
    ''' Evento usado para acionar a busca dos códigos 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Btn_Localiza_Tipo_Motivo_Movimento.Click,
            Btn_Localiza_Pat.Click

        ' One handler serves both buttons. The clicked button, passed as sender, tells
        ' Search_Sub_Table_Click which table to search.
        Call Search_Sub_Table_Click(Me, sender, "", "", "", False)
    End Sub

    ''' <summary>
    '''Evento para buscar o registro imediatamente anterior ao selecionado no banco de dados e carrega-lo na tela
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Btn_Reg_Ult_Tipo_Motivo_Movimento.Click,
                Btn_Reg_Pri_Tipo_Motivo_Movimento.Click,
                Btn_Reg_Prox_Tipo_Motivo_Movimento.Click,
                Btn_Reg_Ant_Tipo_Motivo_Movimento.Click
        Dim Frm As New Form

        Frm = Me
        ' Frm points at this same form, so the rename below changes this form's own Name and it
        ' stays changed after the handler returns. For example,
        ' Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv becomes Frm_Movimento_Ramal_Ligacao_Dmv, and
        ' Get_Control_Fields_Sub_Tables then works from the shortened name.
        Frm.Name = Me.Name.Replace("_Eq_Medidor", "") 'Faz desta forma para usar uma só rotina neste form

        With Frm
            Call Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Frm, sender.name, False, "", True, True, False, False, ""), "", "", Nothing)
        End With
    End Sub

    ''' <summary>
    ''' Rotina usada para executar o cadastro dos registros  
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub Btn_Cadastro_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cadastro_Tipo_Motivo_Movimento.Click,
                                                                                                                  Btn_Cadastro_Pat.Click,
                                                                                                                  Btn_Cadastro_Ramal_Ligacao.Click
        Dim Arr_Call_Forms As New Clas_Forms.Call_Forms
        Dim Txt_My_Sender As TextBox = Nothing
        Dim Msg_Resp As Boolean = True

        'Criando uma textBox para acessar a propriedade ID do objeto passado dentro do form
        For Each T As TextBox In Me.Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)
            If TypeOf T Is TextBox Then Txt_My_Sender = T
        Next

        ' The typed asset tag is adopted only when the caller passed none. Example: parameter
        ' Id_Pat 0 and text "1234" gives 1234. Once a non-zero value is stored, later edits of the
        ' text box do not replace it here.
        If icls_Parameters_Forms.Id_Pat = 0 AndAlso CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then
            icls_Parameters_Forms.Id_Pat = IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)
            icls_Parameters_Forms.Ds_Pat = Txt_Ds_Pat.Text
        End If

        ' Without an asset tag, neither from the caller nor typed, no registration form is opened
        ' and an error is shown.
        If icls_Parameters_Forms.Id_Pat > 0 Then
            ' Button2 is the default, so pressing Enter on the duplicate warning answers No and
            ' the linked form is not opened.
            If Valid_Exists_Movto_Call_Extension_Dmv_Pat(Txt_Id_Ramal_Ligacao.Text, CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0))) Then
                Msg_Resp = (MessageBox.Show(Message_Exists_Movto_Call_Extension_Dmv_Pat & vbCrLf & "Deseja continuar mesmo assim?", _
                                                   Default_MessageBox_System, _
                                                   MessageBoxButtons.YesNo, _
                                                   MessageBoxIcon.Question, _
                                                   MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes)
            End If

            With Arr_Call_Forms
                .Id = IIf(IsNumeric(Txt_My_Sender.Text), Txt_My_Sender.Text, 0)
                .Rule_Alias = ""
                .Id_Project = icls_Parameters_Forms.Id_Project
                .Sg_Project = icls_Parameters_Forms.Sg_Project
                .Ds_Project = icls_Parameters_Forms.Ds_Project

                .Id_Pat = Txt_Id_Pat.Text
                .Ds_Pat = Txt_Ds_Pat.Text
                .Id_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Id_Tipo_Prj_Movto_Item
                .Sg_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item
                .Ds_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item

                .Dt_Movimento = Dtp_Dt_Movimento.Value

                ' Only the install rule needs the previous connection id. It is read from the
                ' consumer unit view by unit id, and a non-numeric unit id queries `id` = 0.
                If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Install Then
                    .Id_Call_Extension_Old = Get_Value_Field_Table(CO_Column_Id_Ramal_Ligacao, _
                                                                   CO_View_Un_Consumidor, _
                                                                   "`id` = " & _
                                                                   CDbl(IIf(IsNumeric(Txt_Id_Un_Consumidor.Text), Txt_Id_Un_Consumidor.Text, 0)), _
                                                                   0, _
                                                                   Integracao.BD_Falcon, _
                                                                   False, _
                                                                   True)
                End If

                .Id_Saida_Almox = Txt_Ramal_Ligacao_Id_Saida_Almox.Text
                .Ds_Saida_Almox = Txt_Ramal_Ligacao_Ds_Saida_Almox.Text
            End With

            ' The parameters are filled either way, but the form opens only when no duplicate was
            ' found or the user chose Yes.
            If Msg_Resp Then Call Call_Form(Me, sender, Arr_Call_Forms)

        Else
            MessageBox.Show("O código patrimonial não foi informado!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Evento usado para acionar a busca dos códigos 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_Ramal_Ligacao_Localiza_Outro_Laudo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Ramal_Ligacao_Localiza_Outro_Laudo.Click
        With Me
            ' The button passes True, while leaving the Id box passes False to the same lookup.
            Call Search_Report_Warehouse_Call_Extension(True)
        End With
    End Sub

    ''' <summary>
    ''' Evento usado para acionar a busca dos códigos 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_Ramal_Ligacao_Localiza_Outra_Saida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Ramal_Ligacao_Localiza_Outra_Saida.Click
        With Me
            Call Search_Requisition_Warehouse_Call_Extension(True)
        End With
    End Sub

    ''' <summary>
    ''' Evento usado para acionar a busca dos códigos 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_Eq_Medidor_Localiza_Outro_Laudo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Eq_Medidor_Localiza_Outro_Laudo.Click
        With Me
            Call Search_Report_Warehouse_Eq_Meterage(True)
        End With
    End Sub

    ''' <summary>
    ''' Evento usado para acionar a busca dos códigos 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_Eq_Medidor_Localiza_Outra_Saida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Eq_Medidor_Localiza_Outra_Saida.Click
        With Me
            Call Search_Requisition_Warehouse_Eq_Meterage(True)
        End With
    End Sub
#End Region

#Region "Rotinas de controle das Sub Tabelas"
    ''' <summary>
    ''' Evento usado para disparar busca automática ao sair do controle
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Txt_Id_Tipo_Motivo_Movimento.LostFocus,
                Txt_Id_Pat.LostFocus,
                Txt_Id_Ramal_Ligacao.LostFocus

        'Evita que seja disparado em Load_Form
        If ibln_control_search Then
            With sender
                'Aciona o evento ao perder o foco
                If Convert.ToDouble(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then
                    ' idbl_ctrl_ids holds the value captured on GotFocus, so the lookup runs only
                    ' when the id changed. Entering at 15 and leaving at 15 does nothing; leaving
                    ' at 16 searches. An empty or zero id never searches.
                    If Not (idbl_ctrl_ids = Convert.ToDouble(.Text)) Then
                        ' A read-only or disabled box keeps its value without a lookup, even when
                        ' the value changed.
                        If (Not (.ReadOnly) AndAlso .Enabled) Then Call Localizar_Sub_Tabelas(.Text, Mod_Head.Normalize_Table_Name(.Name))
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Rotina usada para criar evento a ser usada pelos textbox usados para disparar os métodos de pesquisa das sub tabelas
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
                                           Handles Txt_Id_Tipo_Motivo_Movimento.KeyDown, _
                                                   Txt_Id_Pat.KeyDown, _
                                                   Txt_Id_Ramal_Ligacao.KeyDown
        Dim Button_Field As System.Windows.Forms.Button = Nothing

        'Se o controle estiver desbloqueado dispara a busca dos códigos
        With sender
            If (Not (.ReadOnly) AndAlso .Enabled) Then

                If e.KeyCode = Keys.F3 Then
                    ' Suppressing the key keeps F3 from reaching the text box after it opens the
                    ' lookup.
                    e.SuppressKeyPress = True
                    ' The button is found by the text box name with CO_TextBox_Id replaced by
                    ' CO_Button_Search, searching child containers too. If no button matches, F3
                    ' is swallowed and nothing happens.
                    For Each C As Button In Me.Controls.Find(.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)
                        If TypeOf C Is Button Then Button_Field = C
                    Next

                    If Not (Button_Field Is Nothing) Then
                        ' The handler is reached by late binding with the found button as sender,
                        ' so the target method must stay Public and must read the button's name,
                        ' not the text box's.
                        CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Button_Field, e)
                    End If

                ElseIf e.KeyCode = Keys.F2 Then
                    e.SuppressKeyPress = True
                    ' Same name mapping as F3, using CO_Button_Registration. It only works where a
                    ' registration button follows that naming.
                    For Each C As Button In Me.Controls.Find(.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Registration), True)
                        If TypeOf C Is Button Then Button_Field = C
                    Next

                    If Not (Button_Field Is Nothing) Then
                        CallByName(Me, CO_Method_Button_Registration_Sub_Tables, CallType.Method, Button_Field, e)
                    End If
                End If

            End If
        End With
    End Sub

    ''' <summary>
    ''' Rotina usada para guardar o valor do controle antes de perder foco
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
                                Handles Txt_Id_Tipo_Motivo_Movimento.GotFocus, _
                                        Txt_Id_Pat.GotFocus, _
                                        Txt_Id_Ramal_Ligacao.GotFocus, _
                                        Txt_Eq_Medidor_Id_Saida_Almox.GotFocus, _
                                        Txt_Eq_Medidor_Id_Laudo_Almox.GotFocus, _
                                        Txt_Ramal_Ligacao_Id_Saida_Almox.GotFocus, _
                                        Txt_Ramal_Ligacao_Id_Laudo_Almox.GotFocus

        If ibln_control_search Then
            With sender
                'Somente permitindo editar registros que não estão bloqueados
                If (Not (.ReadOnly) AndAlso .Enabled) Then
                    ' Selecting all lets a typed id replace the old one instead of appending to
                    ' it.
                    .SelectAll()

                    ' Non-numeric text is stored as 0, so leaving the box with any positive id
                    ' counts as a change.
                    idbl_ctrl_ids = Convert.ToDouble(IIf(IsNumeric(.Text), .Text, 0))
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Colocado filtro apenas para caracteres numéricos
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Txt_Id_Tipo_Motivo_Movimento.KeyPress,
            Txt_Id_Pat.KeyPress,
            Txt_Id_Ramal_Ligacao.KeyPress,
            Txt_Eq_Medidor_Id_Saida_Almox.KeyPress,
            Txt_Eq_Medidor_Id_Laudo_Almox.KeyPress,
            Txt_Ramal_Ligacao_Id_Saida_Almox.KeyPress,
            Txt_Ramal_Ligacao_Id_Laudo_Almox.KeyPress

        Integer_Only(e.KeyChar)
    End Sub
#End Region

#Region "Rotinas de Outros Controles do Form"
    ''' <summary>
    ''' Rotina usada para chamar outro Evento que irá definir se tem acesso para executar desativação 
    ''' ou restauração do item por parte do usuário
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_Tipo_Motivo_Movimento_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id_Tipo_Motivo_Movimento.TextChanged
        Dim Val_Campo As Boolean = True

        'Evita que seja disparado em Load_Form
        If ibln_control_search Then
            With sender
                ' The IsNumeric test makes the CDbl below safe for any text typed or pasted.
                If Convert.ToDouble(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then
                    Val_Campo = Get_Value_Field_Table("`desativa`", _
                                                      CO_Table_Tipo_Motivo_Movimento, _
                                                      "`id` = " & CDbl(.Text), _
                                                      False, _
                                                      Integracao.BD_Falcon, _
                                                      False, _
                                                      False)

                    ' Each enabled scrap box follows the reason's flag, checked or cleared. A
                    ' disabled box is left alone.
                    If Chk_Sucata_Eq_Medidor.Enabled Then Chk_Sucata_Eq_Medidor.Checked = Val_Campo
                    If Chk_Sucata_Ramal_Ligacao.Enabled Then Chk_Sucata_Ramal_Ligacao.Checked = Val_Campo
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Usado para buscar a descrição dos equipamentos e laudos informados
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Ramal_Ligacao_Id_Laudo_Almox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Ramal_Ligacao_Id_Laudo_Almox.LostFocus
        'Evita que seja disparado em Load_Form
        If ibln_control_search Then
            With sender
                'Verificando se o controle não está bloqueado
                If (Not (.ReadOnly)) Then
                    'Aciona o evento ao perder o foco
                    If Convert.ToDouble(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then
                        ' Unlike the sub-table ids, this runs on every exit with a positive value,
                        ' even if unchanged, and checks only ReadOnly, not Enabled.
                        Call Search_Report_Warehouse_Call_Extension(False)
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Usado para buscar a descrição dos equipamentos e laudos informados
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Eq_Medidor_Id_Laudo_Almox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Eq_Medidor_Id_Laudo_Almox.LostFocus
        'Evita que seja disparado em Load_Form
        If ibln_control_search Then
            With sender
                'Verificando se o controle não está bloqueado
                If (Not (.ReadOnly)) Then
                    'Aciona o evento ao perder o foco
                    If Convert.ToDouble(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then
                        Call Search_Report_Warehouse_Eq_Meterage(False)
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Usado para buscar a descrição dos equipamentos e laudos informados
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Ramal_Ligacao_Id_Saida_Almox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Ramal_Ligacao_Id_Saida_Almox.LostFocus
        'Evita que seja disparado em Load_Form
        If ibln_control_search Then
            With sender
                'Verificando se o controle não está bloqueado
                If (Not (.ReadOnly)) Then
                    'Aciona o evento ao perder o foco
                    If Convert.ToDouble(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then
                        Call Search_Requisition_Warehouse_Call_Extension(False)
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Usado para buscar a descrição dos equipamentos e laudos informados
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Eq_Medidor_Id_Saida_Almox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Eq_Medidor_Id_Saida_Almox.LostFocus
        'Evita que seja disparado em Load_Form
        If ibln_control_search Then
            With sender
                'Verificando se o controle não está bloqueado
                If (Not (.ReadOnly)) Then
                    'Aciona o evento ao perder o foco
                    If Convert.ToDouble(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then
                        Call Search_Requisition_Warehouse_Eq_Meterage(False)
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Rotina usada para forçar ao mudar a data a ir direto para o próximo campo
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dtp_Dt_Movimento.ValueChanged
        'Evita que seja disparado em Load_Form
        If ibln_control_search Then
            ' Moves to the next date part after each change. The flag check keeps values set
            ' during loading from sending keystrokes.
            SendKeys.Send("{Right}")
        End If
    End Sub

    ''' <summary>
    ''' Ao alterar dispara a rotina para habilitar os objetos relativos ao Ramal
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Chk_Ramal_Ligacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_Ramal_Ligacao.Click
        ' On a user click, Click fires after Checked has toggled, so the new state is passed.
        ' Setting Checked from code does not raise Click and does not run this.
        Call Call_Extension_Turn_Mode(Chk_Ramal_Ligacao.Checked)
    End Sub

    ''' <summary>
    ''' Ao alterar dispara a rotina para habilitar os objetos relativos ao Equipamento
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Chk_Eq_Medidor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_Eq_Medidor.Click
        ' Same as the connection box: the new state is passed, and code-driven changes of Checked
        ' skip this.
        Call Chk_Eq_Meterage_Turn_Mode(Chk_Eq_Medidor.Checked)
    End Sub

    ''' <summary>
    ''' Rotina usada para carregar um paramêtro que foi passado para o
    ''' Form anterior e chama a rotina de carga de dados para recarregar
    ''' o grid de sub-itens
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Set_Parameters()
        With icls_Parameters_Forms
            ' When no parameters were passed, every field keeps its designer value.
            If Not (IsNothing(icls_Parameters_Forms)) Then
                Txt_Id_Un_Consumidor.Text = .Id_Un_Consumer
                ' Text fields get "" instead of Nothing when the caller left a value unset.
                Txt_Ds_Un_Consumidor.Text = IIf(IsNothing(.Ds_Un_Consumer), "", .Ds_Un_Consumer)
                Txt_Zona.Text = IIf(IsNothing(.Identifier_Zone), "", .Identifier_Zone)
                Txt_Livro.Text = IIf(IsNothing(.Identifier_Book), "", .Identifier_Book)
                Txt_Conta.Text = IIf(IsNothing(.Identifier_Account), "", .Identifier_Account)
                ' Dt_Movimento must lie within the picker's MinDate..MaxDate, or the assignment
                ' throws. An unset Date (year 1) is below the minimum. Setting Value here also
                ' raises ValueChanged.
                Dtp_Dt_Movimento.Value = .Dt_Movimento

                Txt_Id_Tipo_Padrao_Medicao.Text = .Id_Type_Default_Meterage
                Txt_Sg_Tipo_Padrao_Medicao.Text = IIf(IsNothing(.Sg_Type_Default_Meterage), "", .Sg_Type_Default_Meterage)
                Txt_Ds_Tipo_Padrao_Medicao.Text = IIf(IsNothing(.Ds_Type_Default_Meterage), "", .Ds_Type_Default_Meterage)
                Txt_Id_Regiao.Text = .Id_Region
                Txt_Sg_Regiao.Text = IIf(IsNothing(.Sg_Region), "", .Sg_Region)
                Txt_Ds_Regiao.Text = IIf(IsNothing(.Ds_Region), "", .Ds_Region)

                Txt_Id_Pat.Text = .Id_Pat
                Txt_Ds_Pat.Text = IIf(IsNothing(.Ds_Pat), "", .Ds_Pat)
                Txt_Sequencia_Os.Text = .Id_Sequencia_Os
                Txt_Sequencia_Sub_Os.Text = .Id_Sub_Sequencia_Os
                Txt_Id_Os_Comercial.Text = .Protocol
                Txt_Id_Sub_Os_Comercial.Text = .SubProtocol

                ' Each part falls back to "" on Nothing. Example: Id "3" and no description gives
                ' "3 - ", and both missing give " - ".
                Txt_Class_Comercial.Text = IIf(IsNothing(.Id_Class_Comercial), "", .Id_Class_Comercial) & _
                                            " - " & _
                                           IIf(IsNothing(.Ds_Class_Comercial), "", .Ds_Class_Comercial)
                Txt_Class_Comercial_Sub.Text = IIf(IsNothing(.Id_Class_Comercial_Sub), "", .Id_Class_Comercial_Sub) & _
                                                " - " & _
                                               IIf(IsNothing(.Ds_Class_Comercial_Sub), "", .Ds_Class_Comercial_Sub)

                'Será usado ao fazer cadastro sub-tabelas
                istr_rule_mov = .Rule_Mov
            End If
        End With
    End Sub
#End Region
End Class
