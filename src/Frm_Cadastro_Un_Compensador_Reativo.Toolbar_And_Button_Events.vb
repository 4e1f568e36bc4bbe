' Handles the keyboard shortcuts and toolbar buttons of a record-maintenance form for one table.
' The KeyUp and KeyDown handlers turn Ctrl combinations and function keys into PerformClick calls,
' but only on buttons that are enabled, and in most cases also visible. Every action therefore
' runs through the Click handlers below. Those handlers read the record id from Txt_Id, treat
' non-numeric text as 0 (once as 1), and pass it with istr_Table_Name to shared query, search and
' navigation routines. Related-table buttons share a few handlers that work out which table is
' meant from the sender's name. The flags ibln_control_search and ibln_ctrl_new are form state
' that these handlers set and other code reads.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Sup
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Un_Compensador_Reativo
    Inherits System.Windows.Forms.Form

#Region " Procedimentos "

    ' *** Variavél Global para acionamento de novo registro ***

#End Region

#Region "Eventos KeyDown & KeyUp"
    ''' <summary>
    ''' Ctrl plus an arrow key moves between records, and Ctrl+F3 opens the search; nothing happens
    ''' if Alt or Shift is also held. Ctrl+F3 works only here: the Ctrl branch of KeyDown has no F3
    ''' case, so pressing it there does nothing.
    ''' </summary>
    Private Sub Frm_Cadastro_Un_Compensador_Reativo_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub


    ''' <summary>
    ''' Handles Ctrl shortcuts first and plain keys second. The Ctrl branch does not check Alt or
    ''' Shift, so Ctrl+Shift+S still saves. The plain-key branch runs only when neither Alt nor
    ''' Shift is held, so Shift+F2 does nothing.
    ''' </summary>
    Private Sub Frm_Cadastro_Un_Compensador_Reativo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.Control Then
            ' ibln_control_search stays False while any click triggered below runs. It is set back
            ' to True after the Select, whatever key was pressed.
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Atualizar.Visible Then Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()

                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                ' Ctrl+B is swallowed and does nothing.
                Case Keys.B
                    e.SuppressKeyPress = True

                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                ' When Fechar is disabled, the form is in an editing state, so Ctrl+F clicks Novo
                ' instead of closing; Escape below follows the same rule.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' The cases from here to O do nothing and leave SuppressKeyPress unset, so the
                ' focused control still gets these keystrokes.
                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select
            ibln_control_search = True
        Else
            ' Plain function keys mirror the Ctrl shortcuts: F2 is Novo, F3 Localizar, F5
            ' Atualizar, F6 Salvar, F7 Imprimir, F8 Excluir and F10 Padrao. F4 and F9 pass through
            ' without being swallowed.
            If Not e.Alt AndAlso Not e.Shift Then

                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    Case Keys.F4

                    Case Keys.F5
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Atualizar.Visible Then Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()

                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    Case Keys.F9

                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    Case Keys.F11
                        e.SuppressKeyPress = True
                        ' F11 and F12 call Execute_Capture with the button itself instead of
                        ' PerformClick, so any Click handler on those buttons is not raised.
                        If Btn_No_Fonte.Enabled AndAlso Btn_No_Fonte.Visible Then Execute_Capture(Btn_No_Fonte)

                    Case Keys.F12
                        e.SuppressKeyPress = True
                        If Btn_No_Desenho.Enabled AndAlso Btn_No_Desenho.Visible Then Execute_Capture(Btn_No_Desenho)

                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    ' The flag is set to True before focus moves, so the Leave handler of the
                    ' current control runs with it already True.
                    Case Keys.Enter
                        ' Método para o Enter consiguir executar o evento Leave do controle que o Focus está
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        ' Moves forward through tab stops, including nested containers, without
                        ' wrapping. On the last tab stop, focus stays where it is.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                End Select
                ' Restores the flag after any plain key, including keys that have no case.
                ibln_control_search = True
            End If
        End If

    End Sub
#End Region

#Region " ToolStrip Manager "
    ' Clique toolstripbutton Fechar do Modelo
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Close()
    End Sub

    ' Clique no toolstripbutton Novo do Modelo
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        ' Tratamento para colocar as opção de Novo ou Fechar conforme o caso
        Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' sender is always the Novo button. Its text is lowercased and '&' mnemonic markers are
        ' removed, so "&Abc" is compared as "abc". If the text no longer equals CO_Rule_New, the
        ' form enters new-record mode: it loads default values and focuses Txt_Instalacao.
        ' Otherwise focus goes back to Txt_Id.
        If sender.Text.ToString.ToLower.Replace("&", "") <> Clas_Objetos.CO_Rule_New Then
            ibln_ctrl_new = True
            Call Initialize_Value_Default()
            If Txt_Instalacao.Enabled Then Txt_Instalacao.Focus()
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If

    End Sub

    ' Salvar Registro do botão da ToolStrip
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' Save results handled below: 1 means saved and 2 means the record is deactivated. Any
        ' other value, including the initial -1, leaves the toolbar as it is.
        Dim lint_Return As Integer = -1
        ' Empty or non-numeric id text becomes 0.
        Dim ldbl_Id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        ' Pré-Condição para o Salvar
        If Not IsValid_Region_Notable_Point(Txt_Id_Regiao, Txt_Id_Ponto_Notavel) Then
            MessageBox.Show(Message_Region_Notable_Point, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If Not IsValid_Feeder_Substation(Txt_Id_Alimentador, Txt_Id_Subestacao) Then
            MessageBox.Show(Message_Feeder_Substation, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If


        ' The phase-connection check is made against the notable-point id and the voltage-group
        ' id, not just the phase code.
        If Not IsValid_Type_Connection_Phase_Primary_Line_Primary(Txt_Sg_Tipo_Fase_Conexao, Txt_Id_Ponto_Notavel, Txt_Id_Tipo_Grupo_Tensao) Then
            MessageBox.Show(Message_Type_Connection_Phase_Primary_Line_Primary, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Executa a query que salvará os dados conforme o caso de ser um novo registro ou um update nos dados existentes
        lint_Return = Mod_Query.Save(Me, istr_Table_Name, ldbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' After a successful save, the toolbar returns to its saved state and the form leaves
        ' new-record mode.
        If lint_Return = 1 Then
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            ibln_ctrl_new = False
        ElseIf lint_Return = 2 Then
            ' The default answer is No (Button2), so pressing Enter on the prompt does not
            ' reactivate. On this path ibln_ctrl_new is left as it was.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & _
                         "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, _
                         MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' The toolbar is reset only when reactivation returns True.
                If Mod_Query.Save_Reactivate({istr_Table_Name}, ldbl_Id, "", "") Then Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            End If
        End If

    End Sub

    ' Excluir registro
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The id falls back to 0 when non-numeric. The toolbar is reset only when Exclude returns
        ' True.
        If Mod_Query.Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

    End Sub

    ' Botão Localizar para trazer o cadastro da pesquisa de procura quando seleciona uma linha
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
        Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' Pegar o método para First, Next, Previous e Last
        Dim lstr_Operation As String = sender.Name.ToString.ToLower

        If lstr_Operation.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            ' The search screen is opened for the whole table with the owner criterion. It does
            ' not depend on the current id.
            Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf lstr_Operation.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next falls back to id 0, but Previous falls back to 1. With an empty Txt_Id, Next
            ' starts from 0 and Previous starts from 1.
            Call Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Clas_Objetos.CO_Navigate_Next)
        ElseIf lstr_Operation.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            Call Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Clas_Objetos.CO_Navigate_Previous)
        ElseIf lstr_Operation.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last ignore the current id and pass 0.
            Call Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf lstr_Operation.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Call Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If

        lstr_Operation = Nothing
    End Sub

    ' Imprimir um determinando registro da busca atual
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the listing of istr_Table_Name, using the integration database held by Clas_Main.
        Mod_Impressao.Imprimir_Listagem_Cadastros(Me, Clas_Main.Integracao.BD_Falcon, istr_Table_Name)
    End Sub

    '' Botão Atualizar para reconfigurar o histórico
    Private Sub Tsp_Barra_Opcoes_Tsb_Atualizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Atualizar.Click
        ' Reload needs a positive id. "abc" becomes 0 and "0" stays 0, so both show the message;
        ' "15" reloads record 15 with the broad navigation mode. Txt_Id.Text is passed as a string
        ' and converted implicitly.
        If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) > 0 Then
            Localizar(Txt_Id.Text, Clas_Objetos.CO_Navigate_Broad)
        Else
            MessageBox.Show("Você precisa ter uma unidade compensadora informada!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    ' Botão para setar o registro como Padrão no Pat.Select
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a numeric id greater than 0 is marked as default. Zero, negative or non-numeric ids
        ' are ignored without a message.
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then Call Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
        End If
    End Sub

    ' Botão que chama a tela de cadastro de manutenção
    Private Sub Tsp_Barra_Opcoes_Tsb_Sub_Tabelas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Eq_Compensador_Reativo.Click

        ' Opens the related equipment-list form for the current record, passing the project
        ' context this form received in icls_Parameters_Forms.
        Dim lobj_Call_Form As New Clas_Forms.Call_Forms

        ' The button is disabled while the other form is being called, and DoEvents repaints it
        ' before the call.
        sender.Enabled = False
        Application.DoEvents()

        ' The id falls back to 0 when Txt_Id is not numeric.
        lobj_Call_Form.Id = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        ' Pegar os dados do formulário principal que será chamado pela a classe Falcon_Forms
        lobj_Call_Form.Id_Project = icls_Parameters_Forms.Id_Project
        ' Each missing string in the project context is sent as an empty string instead of
        ' Nothing.
        lobj_Call_Form.Sg_Project = CType(IIf(Not IsNothing(icls_Parameters_Forms.Sg_Project), icls_Parameters_Forms.Sg_Project, ""), String)
        lobj_Call_Form.Ds_Project = CType(IIf(Not IsNothing(icls_Parameters_Forms.Ds_Project), icls_Parameters_Forms.Ds_Project, ""), String)
        ' Regra de navegação do projeto
        lobj_Call_Form.Rule_Mov = Clas_Objetos.CO_Rule_Mov_Eq_Install
        lobj_Call_Form.Id_Tipo_Prj_Movto_Item = icls_Parameters_Forms.Id_Tipo_Prj_Movto_Item
        lobj_Call_Form.Sg_Tipo_Prj_Movto_Item = CType(IIf(Not IsNothing(icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item), icls_Parameters_Forms.Sg_Tipo_Prj_Movto_Item, ""), String)
        lobj_Call_Form.Ds_Tipo_Prj_Movto_Item = CType(IIf(Not IsNothing(icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item), icls_Parameters_Forms.Ds_Tipo_Prj_Movto_Item, ""), String)
        lobj_Call_Form.Id_Ordem = 0
        lobj_Call_Form.Id_Pat = icls_Parameters_Forms.Id_Pat
        lobj_Call_Form.Ds_Pat = CType(IIf(Not IsNothing(icls_Parameters_Forms.Ds_Pat), icls_Parameters_Forms.Ds_Pat, ""), String)
        ' PAT
        lobj_Call_Form.Dt_Pat_Start = CType(IIf(Not IsNothing(icls_Parameters_Forms.Dt_Pat_Start), icls_Parameters_Forms.Dt_Pat_Start, "01/01/1900"), Date)
        lobj_Call_Form.Dt_Pat_Finish = CType(IIf(Not IsNothing(icls_Parameters_Forms.Dt_Pat_Finish), icls_Parameters_Forms.Dt_Pat_Finish, "01/01/1900"), Date)

        ' Chamada Overload comum que pega a partir do banco o código do Form 
        Call Call_Form_List(Me, sender, lobj_Call_Form)

        ' The button is re-enabled and repainted after Call_Form_List returns.
        sender.Enabled = True
        Application.DoEvents()

    End Sub

    ' Fazer a auditoria dos dados relacionados mostrando só as informações que interessa
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit view for the current id, or for 0 when Txt_Id is not numeric.
        Visualize_Audit(Me, istr_Table_Name, CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double))
    End Sub
#End Region

#Region " Botão de Navegação "

    ''' <summary>
    ''' One handler serves every lookup button. The search criterion is built from the sender, so
    ''' each related table gets its own filter.
    ''' </summary>
    Overloads Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Un_Transformador.Click, _
        Btn_Localiza_Tipo_Controle.Click, Btn_Localiza_Situacao_Un_Compensador_Reativo.Click, Btn_Localiza_Tipo_Unidade_Seccionador.Click, _
        Btn_Localiza_Tipo_Unidade.Click, Btn_Localiza_Tipo_Grupo_Tensao.Click, Btn_Localiza_Conjunto_Eletrico.Click, _
        Btn_Localiza_Regiao.Click, Btn_Localiza_Alimentador.Click, Btn_Localiza_Proprietario.Click, _
        Btn_Localiza_Subestacao.Click, Btn_Localiza_Tipo_Compensador_Reativo.Click, Btn_Localiza_Tipo_Fase_Conexao.Click, _
        Btn_Localiza_Tipo_Tensao.Click, Btn_Localiza_Tipo_Potencia_Reativa.Click, Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Click, _
        Btn_Localiza_Tipo_Classe_Tensao.Click, Btn_Localiza_Tipo_Ligacao_Compensador_Reativo.Click
        ' The criterion comes from the same helper that the register and navigate handlers use, so
        ' all three apply the same filter.
        Search_Sub_Table_Click(Me, sender, Get_Criterion_Un_Compensador_Reativo_Search_Sub_Tables(Me, sender), "", "", False)
    End Sub


    ''' <summary>
    ''' Opens the register form of the related table for the id typed in that table's id TextBox.
    ''' The TextBox is found by name: the button-prefix constant in the sender's name is replaced
    ''' with the id-TextBox constant.
    ''' </summary>
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Cadastro_Un_Transformador.Click, _
        Btn_Cadastro_Tipo_Controle.Click, Btn_Cadastro_Situacao_Un_Compensador_Reativo.Click, Btn_Cadastro_Tipo_Unidade_Seccionador.Click, _
        Btn_Cadastro_Tipo_Unidade.Click, Btn_Cadastro_Tipo_Grupo_Tensao.Click, Btn_Cadastro_Alimentador.Click, _
        Btn_Cadastro_Regiao.Click, Btn_Cadastro_Conjunto_Eletrico.Click, Btn_Cadastro_Proprietario.Click, _
        Btn_Cadastro_Subestacao.Click, Btn_Cadastro_Tipo_Compensador_Reativo.Click, Btn_Cadastro_Tipo_Fase_Conexao.Click, _
        Btn_Cadastro_Tipo_Tensao.Click, Btn_Cadastro_Tipo_Potencia_Reativa.Click, Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Click, _
        Btn_Cadastro_Tipo_Classe_Tensao.Click, Btn_Cadastro_Tipo_Ligacao_Compensador_Reativo.Click
        ' Objeto de parâmetro da Falcon_Forms
        Dim lobj_Call_Form As New Clas_Forms.Call_Forms

        ' Objeto TextBox  Id da Tabela de origem
        Dim ltxt_Id_Tabela_Pai As TextBox = Nothing

        ' Encontrar o controle
        For Each lobj_Control As Control In Me.Controls.Find(sender.Name.ToString.Replace(Clas_Objetos.CO_Button_Registration, Clas_Objetos.CO_TextBox_Id), True)
            ' Colocar o objeto encontrado dentro do TextBox
            Dim ltxt_Control As TextBox = DirectCast(lobj_Control, TextBox)
            ' Se for um TextBox mesmo, pegar o controle
            If TypeOf ltxt_Control Is TextBox Then ltxt_Id_Tabela_Pai = ltxt_Control
        Next

        ' Pegar o primeiro valor Id e armazenar no objeto
        lobj_Call_Form.Id = IIf(IsNumeric(ltxt_Id_Tabela_Pai.Text), ltxt_Id_Tabela_Pai.Text, 0)

        ' The same criterion as the lookup search is passed on, so the opened form is filtered the
        ' same way.
        lobj_Call_Form.Criterion_Owner = Get_Criterion_Un_Compensador_Reativo_Search_Sub_Tables(Me, sender)

        ' Chamada do método que vai chamar o formulário do outro módulo
        Call Call_Form(Me, sender, lobj_Call_Form)

    End Sub

    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Reg_Ult_Un_Transformador.Click, _
        Btn_Reg_Pri_Un_Transformador.Click, Btn_Reg_Prox_Un_Transformador.Click, Btn_Reg_Ant_Un_Transformador.Click, _
        Btn_Reg_Ult_Tipo_Controle.Click, Btn_Reg_Pri_Tipo_Controle.Click, Btn_Reg_Prox_Tipo_Controle.Click, Btn_Reg_Ant_Tipo_Controle.Click, _
        Btn_Reg_Ult_Situacao_Un_Compensador_Reativo.Click, Btn_Reg_Pri_Situacao_Un_Compensador_Reativo.Click, _
        Btn_Reg_Prox_Situacao_Un_Compensador_Reativo.Click, Btn_Reg_Ant_Situacao_Un_Compensador_Reativo.Click, _
        Btn_Reg_Ult_Tipo_Unidade_Seccionador.Click, Btn_Reg_Pri_Tipo_Unidade_Seccionador.Click, _
        Btn_Reg_Prox_Tipo_Unidade_Seccionador.Click, Btn_Reg_Ant_Tipo_Unidade_Seccionador.Click, _
        Btn_Reg_Ult_Tipo_Unidade.Click, Btn_Reg_Pri_Tipo_Unidade.Click, Btn_Reg_Prox_Tipo_Unidade.Click, Btn_Reg_Ant_Tipo_Unidade.Click, _
        Btn_Reg_Ult_Tipo_Grupo_Tensao.Click, Btn_Reg_Pri_Tipo_Grupo_Tensao.Click, Btn_Reg_Prox_Tipo_Grupo_Tensao.Click, Btn_Reg_Ant_Tipo_Grupo_Tensao.Click, _
        Btn_Reg_Ult_Alimentador.Click, Btn_Reg_Pri_Alimentador.Click, Btn_Reg_Ult_Regiao.Click, Btn_Reg_Prox_Alimentador.Click, _
        Btn_Reg_Pri_Regiao.Click, Btn_Reg_Ant_Alimentador.Click, Btn_Reg_Prox_Regiao.Click, Btn_Reg_Ant_Regiao.Click, _
        Btn_Reg_Ult_Conjunto_Eletrico.Click, Btn_Reg_Pri_Conjunto_Eletrico.Click, Btn_Reg_Prox_Conjunto_Eletrico.Click, Btn_Reg_Ant_Conjunto_Eletrico.Click, _
        Btn_Reg_Ult_Proprietario.Click, Btn_Reg_Pri_Proprietario.Click, Btn_Reg_Prox_Proprietario.Click, Btn_Reg_Ant_Proprietario.Click, _
        Btn_Reg_Ult_Subestacao.Click, Btn_Reg_Pri_Subestacao.Click, Btn_Reg_Prox_Subestacao.Click, Btn_Reg_Ant_Subestacao.Click, _
        Btn_Reg_Ult_Tipo_Compensador_Reativo.Click, Btn_Reg_Pri_Tipo_Compensador_Reativo.Click, _
        Btn_Reg_Prox_Tipo_Compensador_Reativo.Click, Btn_Reg_Ant_Tipo_Compensador_Reativo.Click, _
        Btn_Reg_Ult_Tipo_Fase_Conexao.Click, Btn_Reg_Pri_Tipo_Fase_Conexao.Click, Btn_Reg_Prox_Tipo_Fase_Conexao.Click, Btn_Reg_Ant_Tipo_Fase_Conexao.Click, _
        Btn_Reg_Ant_Tipo_Tensao.Click, Btn_Reg_Prox_Tipo_Tensao.Click, Btn_Reg_Pri_Tipo_Tensao.Click, Btn_Reg_Ult_Tipo_Tensao.Click, _
        Btn_Reg_Ult_Tipo_Potencia_Reativa.Click, Btn_Reg_Pri_Tipo_Potencia_Reativa.Click, _
        Btn_Reg_Prox_Tipo_Potencia_Reativa.Click, Btn_Reg_Ant_Tipo_Potencia_Reativa.Click, _
        Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Click, Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Click, _
        Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Click, Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Click, _
        Btn_Reg_Ult_Tipo_Classe_Tensao.Click, Btn_Reg_Pri_Tipo_Classe_Tensao.Click, Btn_Reg_Prox_Tipo_Classe_Tensao.Click, Btn_Reg_Ant_Tipo_Classe_Tensao.Click, _
        Btn_Reg_Ult_Tipo_Ligacao_Compensador_Reativo.Click, Btn_Reg_Pri_Tipo_Ligacao_Compensador_Reativo.Click, _
        Btn_Reg_Prox_Tipo_Ligacao_Compensador_Reativo.Click, Btn_Reg_Ant_Tipo_Ligacao_Compensador_Reativo.Click
        ' Collects the controls tied to the related table named in the sender. Navigate_Sub_Tables
        ' then moves them to the first, previous, next or last record.
        Dim lvet_Control_Registration() As Control = Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, False, False, "")
        ' No owner form is given to the navigation call, so Nothing is passed.
        Dim lfrm_Form_Owner As Form = Nothing

        ' Navigation runs first, so the symbology lookup below reads the ids that navigation has
        ' just loaded.
        Navigate_Sub_Tables(sender, lvet_Control_Registration, Get_Criterion_Un_Compensador_Reativo_Search_Sub_Tables(Me, sender), "", lfrm_Form_Owner)

        ' Chamada da rotina que mostra a simbologia Falcon 2011
        If Normalize_Table_Name_Special(sender.name.ToString).ToLower = Clas_Objetos.CO_Table_Tipo_Compensador_Reativo OrElse _
           Normalize_Table_Name_Special(sender.name.ToString).ToLower = Clas_Objetos.CO_Table_Tipo_Unidade Then
            Txt_Arquivo_Simbologia.Text = Mod_Query.Get_Simbology_File_Compensator_Reactive(IIf(IsNumeric(Txt_Id_Tipo_Compensador_Reativo.Text), Txt_Id_Tipo_Compensador_Reativo.Text, 0), IIf(IsNumeric(Txt_Id_Tipo_Unidade.Text), Txt_Id_Tipo_Unidade.Text, 0))
        End If
    End Sub

#End Region

End Class
