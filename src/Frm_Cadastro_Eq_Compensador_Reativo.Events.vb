Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Rel

'// Eventos da janela: barra de ferramentas, blocos das sub-tabelas e campos.
Partial Public Class Frm_Cadastro_Eq_Compensador_Reativo
    Inherits System.Windows.Forms.Form

#Region "Janela"

    ''' <summary>
    ''' Runs after the constructor has stored the parameters, so the icon, position, toolbar state
    ''' and first record all come from those stored fields.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Compensador_Reativo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Owner Is Nothing Then
            ' The owner's icon is reused only when an owner is set; a form shown without an owner
            ' keeps its own icon.
            Icon = Owner.Icon
            '// Centrada sobre a lista que a abriu, 30 pixels abaixo.
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Owner)
                ' The 30-pixel shift is added after centering, so it moves the centered position
                ' rather than being overwritten by it.
                Top += 30
            End If
        End If
        '// Com critério do dono o Txt_Id fica travado.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' Without an owner criterion the toolbar is put into its default state, passing the
            ' Excluir button's text as the action. With a criterion this call is skipped, and the
            ' toolbar keeps whatever the constructor's criterion rule set when the Id was
            ' positive.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If
        ' idbl_Ctrl_Ids is set only when the caller passed a positive Id, so a plain open shows no
        ' record and a call with an Id opens directly on it.
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
    End Sub
    ''' <summary>
    ''' The owner is raised before the explicit Dispose, so focus returns to the window that opened
    ''' this one.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Compensador_Reativo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not Owner Is Nothing Then Owner.BringToFront()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' FormClosing fires before FormClosed, so the owner is told while this form is still alive.
    ''' CallByName is late-bound: the owner must have a method with exactly that name that takes one
    ''' argument, or the call fails at run time.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Compensador_Reativo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        '// Avisa o dono (pelo nome do método) para tirar esta janela da sua lista.
        If Not Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub
    ''' <summary>
    ''' Only Ctrl alone counts; Ctrl+Shift or Ctrl+Alt with an arrow does nothing here. Ctrl+F3 is
    ''' handled only here, because the KeyDown list for Ctrl has no F3.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Compensador_Reativo_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        '// Ctrl + setas: primeiro, anterior, próximo e último registro; Ctrl + F3: localizar.
        If e.Control AndAlso Not e.Alt AndAlso Not e.Shift Then
            Select Case e.KeyCode
                ' The key is suppressed before the Enabled check, so a Ctrl+arrow is swallowed
                ' even when the matching navigation button is disabled.
                Case Keys.Up : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                Case Keys.Left : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                Case Keys.Right : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                Case Keys.Down : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                ' Unlike the arrows, Localizar also has to be visible, the same test Click_Visible
                ' makes.
                Case Keys.F3 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
            End Select
        End If
    End Sub
    ''' <summary>
    ''' ibln_control_search is false while a shortcut runs. Fields that lose focus because of the
    ''' shortcut's action therefore skip their lookups.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Compensador_Reativo_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        '// As ações dos atalhos não disparam as pesquisas dos LostFocus.
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed with no action, so the focused control never
                ' receives them.
                Case Keys.A, Keys.B : e.SuppressKeyPress = True
                ' Because the flag is still false here, the Novo click, including
                ' Initialize_Value_Default, runs without triggering the LostFocus searches.
                Case Keys.N : e.SuppressKeyPress = True : Click_Visible(Tsp_Barra_Opcoes_Tsb_Novo)
                Case Keys.S : e.SuppressKeyPress = True : Click_Visible(Tsp_Barra_Opcoes_Tsb_Salvar)
                Case Keys.E : e.SuppressKeyPress = True : Click_Visible(Tsp_Barra_Opcoes_Tsb_Excluir)
                Case Keys.L : e.SuppressKeyPress = True : Click_Visible(Tsp_Barra_Opcoes_Tsb_Localizar)
                Case Keys.I : e.SuppressKeyPress = True : Click_Visible(Tsp_Barra_Opcoes_Tsb_Imprimir)
                Case Keys.P : e.SuppressKeyPress = True : Click_Visible(Tsp_Barra_Opcoes_Tsb_Padrao)
                Case Keys.F : e.SuppressKeyPress = True : Close_Or_New()
            End Select
            ' The flag is set back to true after any Ctrl key, even one that matched no case.
            ibln_control_search = True
        ElseIf Not e.Alt AndAlso Not e.Shift Then
            ' Only unmodified keys reach this branch. With Alt or Shift held, the flag is left
            ' exactly as it was.
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.F2 : e.SuppressKeyPress = True : Click_Visible(Tsp_Barra_Opcoes_Tsb_Novo)
                Case Keys.F3 : e.SuppressKeyPress = True : Click_Visible(Tsp_Barra_Opcoes_Tsb_Localizar)
                Case Keys.F6 : e.SuppressKeyPress = True : Click_Visible(Tsp_Barra_Opcoes_Tsb_Salvar)
                Case Keys.F7 : e.SuppressKeyPress = True : Click_Visible(Tsp_Barra_Opcoes_Tsb_Imprimir)
                Case Keys.F8 : e.SuppressKeyPress = True : Click_Visible(Tsp_Barra_Opcoes_Tsb_Excluir)
                Case Keys.F10 : e.SuppressKeyPress = True : Click_Visible(Tsp_Barra_Opcoes_Tsb_Padrao)
                ' F5, F11 and F12 are swallowed with no action.
                Case Keys.F5, Keys.F11, Keys.F12 : e.SuppressKeyPress = True
                Case Keys.Escape : e.SuppressKeyPress = True : Close_Or_New()
                '// Enter passa ao próximo campo com a pesquisa ligada, para o LostFocus do campo deixado.
                Case Keys.Enter : ibln_control_search = True : e.SuppressKeyPress = True : SelectNextControl(ActiveControl, True, True, True, False)
            End Select
            ' This runs after every unmodified key. After Enter it only repeats what that case
            ' already set.
            ibln_control_search = True
        End If
    End Sub
    ''' <summary>
    ''' A disabled or hidden button is skipped, so a shortcut can only do what the toolbar currently
    ''' offers.
    ''' </summary>
    Private Sub Click_Visible(Button As ToolStripButton)
        If Button.Enabled AndAlso Button.Visible Then Button.PerformClick()
    End Sub
    '// Com o Fechar desabilitado (registro em edição) Esc e Ctrl+F começam um novo registro.
    Private Sub Close_Or_New()
        ' When both Fechar and Novo are unavailable, Esc and Ctrl+F do nothing.
        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick() Else Click_Visible(Tsp_Barra_Opcoes_Tsb_Novo)
    End Sub

#End Region

#Region "Barra de Opções"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        ' Close raises FormClosing and then FormClosed, so the owner is notified and the form
        ' disposed through those handlers.
        Me.Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The rule is applied first, so the sender's text read next is the state after the click.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)
        '// Depois da regra o botão mostra o texto da ação seguinte: em inclusão os campos das sub-tabelas recebem o padrão.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            ' Defaults are filled only on the inclusion path. Focus then goes to Descricao, which
            ' is the first field to type in a new record.
            Initialize_Value_Default()
            If Txt_Descricao.Enabled Then Txt_Descricao.Focus()
        Else
            ' On the other path focus goes to Txt_Id, so a record can be entered by its id.
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' Empty or non-numeric text in Txt_Id becomes 0. The Object returned by IIf is converted
        ' implicitly to Double.
        Dim dbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        Dim int_Return As Integer = Save(Me, istr_Table_Name, dbl_Id)
        '// 1 = gravado; 2 = o registro existe desativado.
        If int_Return = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        ElseIf int_Return = 2 Then
            ' Button2 (No) is the default, so pressing Enter on the question does not reactivate
            ' the record.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System,
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' The table is passed as a one-element array. The toolbar is reset only when
                ' reactivation succeeds.
                If Save_Reactivate({istr_Table_Name}, dbl_Id) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar leaves its current state only when Exclude returns True.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
            Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        '// O nome do botão escolhe a ação: pesquisa, próximo, anterior, primeiro ou último.
        Dim str_Button As String = sender.Name.ToString.ToLower
        ' The checks run in order and the first constant contained in the button name wins, so
        ' their order matters if one name contains more than one constant.
        If str_Button.Contains(CO_Btn_Manager_Search) Then
            ' The owner criterion is passed along with the table name, so the search receives the
            ' same restriction the toolbar received.
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf str_Button.Contains(CO_Btn_Manager_Next) Then
            ' With an empty or non-numeric Txt_Id, navigation to the next record starts from 0.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf str_Button.Contains(CO_Btn_Manager_Previous) Then
            ' Here the fallback is 1, not 0. For example, with Txt_Id empty this calls
            ' Localizar(1, CO_Navigate_Previous).
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf str_Button.Contains(CO_Btn_Manager_First) Then
            ' First and Last ignore the current id and always pass 0.
            Localizar(0, CO_Navigate_First)
        ElseIf str_Button.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Printing uses the BD_Falcon integration and the quoted table name, not the view.
        Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_Table_Name)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' AndAlso makes CDbl run only on numeric text, so "" and "abc" are skipped, and so is "0"
        ' by the > 0 test.
        If IsNumeric(Txt_Id.Text) AndAlso CDbl(Txt_Id.Text) > 0 Then Set_Default_Registry(istr_Table_Name, Txt_Id.Text)
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' With no valid id, the audit is requested for id 0.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub

#End Region

#Region "Sub Tabelas"

    ''' <summary>
    ''' A single handler serves every search button. Search_Sub_Table_Click is given the sender to
    ''' tell which block was clicked. Material_Almox has a search button here but no registration
    ''' button in the next handler.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Alimentador.Click, Btn_Localiza_Conjunto_Eletrico.Click, Btn_Localiza_Distribuidora.Click, Btn_Localiza_Fabricante.Click,
            Btn_Localiza_Material_Almox.Click, Btn_Localiza_Posicao_Eq_Compensador_Reativo.Click, Btn_Localiza_Proprietario.Click,
            Btn_Localiza_Regiao.Click, Btn_Localiza_Situacao_Eq_Compensador_Reativo.Click, Btn_Localiza_Subestacao.Click,
            Btn_Localiza_Tipo_Capacidade_Elo_Fusivel.Click, Btn_Localiza_Tipo_Classe_Tensao.Click, Btn_Localiza_Tipo_Compensador_Reativo.Click,
            Btn_Localiza_Tipo_Controle.Click, Btn_Localiza_Tipo_Eq_Compensador_Reativo.Click, Btn_Localiza_Tipo_Fase_Conexao.Click,
            Btn_Localiza_Tipo_Instalacao.Click, Btn_Localiza_Tipo_Potencia_Reativa.Click, Btn_Localiza_Tipo_Tensao.Click,
            Btn_Localiza_Un_Compensador_Reativo.Click
        Search_Sub_Table_Click(Me, sender)
    End Sub
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Alimentador.Click, Btn_Cadastro_Conjunto_Eletrico.Click, Btn_Cadastro_Distribuidora.Click, Btn_Cadastro_Fabricante.Click,
            Btn_Cadastro_Posicao_Eq_Compensador_Reativo.Click, Btn_Cadastro_Proprietario.Click, Btn_Cadastro_Regiao.Click,
            Btn_Cadastro_Situacao_Eq_Compensador_Reativo.Click, Btn_Cadastro_Subestacao.Click, Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Click,
            Btn_Cadastro_Tipo_Classe_Tensao.Click, Btn_Cadastro_Tipo_Compensador_Reativo.Click, Btn_Cadastro_Tipo_Controle.Click,
            Btn_Cadastro_Tipo_Eq_Compensador_Reativo.Click, Btn_Cadastro_Tipo_Fase_Conexao.Click, Btn_Cadastro_Tipo_Instalacao.Click,
            Btn_Cadastro_Tipo_Potencia_Reativa.Click, Btn_Cadastro_Tipo_Tensao.Click, Btn_Cadastro_Un_Compensador_Reativo.Click
        '// Abre o cadastro da sub-tabela no id da caixa do bloco (Btn_Cadastro_X -> Txt_Id_X).
        Dim Txt_Id_Sub As TextBox = Nothing
        ' The recursive Find looks for the box named after the button. It relies on each
        ' Btn_Cadastro_X having a TextBox Txt_Id_X somewhere in the form, and if several match,
        ' the last one wins.
        For Each Ctrl As Control In Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)
            If TypeOf Ctrl Is TextBox Then Txt_Id_Sub = Ctrl
        Next
        ' The sub-table form opens on the typed id, or on 0 when the box is empty or non-numeric.
        Dim cfrm As New Call_Forms With {.Id = IIf(IsNumeric(Txt_Id_Sub.Text), Txt_Id_Sub.Text, 0)}
        Call_Form(Me, sender, cfrm)
    End Sub
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ant_Alimentador.Click, Btn_Reg_Ant_Conjunto_Eletrico.Click, Btn_Reg_Ant_Distribuidora.Click, Btn_Reg_Ant_Fabricante.Click,
            Btn_Reg_Ant_Material_Almox.Click, Btn_Reg_Ant_Posicao_Eq_Compensador_Reativo.Click, Btn_Reg_Ant_Proprietario.Click,
            Btn_Reg_Ant_Regiao.Click, Btn_Reg_Ant_Situacao_Eq_Compensador_Reativo.Click, Btn_Reg_Ant_Subestacao.Click,
            Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Click, Btn_Reg_Ant_Tipo_Classe_Tensao.Click, Btn_Reg_Ant_Tipo_Compensador_Reativo.Click,
            Btn_Reg_Ant_Tipo_Controle.Click, Btn_Reg_Ant_Tipo_Eq_Compensador_Reativo.Click, Btn_Reg_Ant_Tipo_Fase_Conexao.Click,
            Btn_Reg_Ant_Tipo_Instalacao.Click, Btn_Reg_Ant_Tipo_Potencia_Reativa.Click, Btn_Reg_Ant_Tipo_Tensao.Click,
            Btn_Reg_Ant_Un_Compensador_Reativo.Click, Btn_Reg_Pri_Alimentador.Click, Btn_Reg_Pri_Conjunto_Eletrico.Click,
            Btn_Reg_Pri_Distribuidora.Click, Btn_Reg_Pri_Fabricante.Click, Btn_Reg_Pri_Material_Almox.Click,
            Btn_Reg_Pri_Posicao_Eq_Compensador_Reativo.Click, Btn_Reg_Pri_Proprietario.Click, Btn_Reg_Pri_Regiao.Click,
            Btn_Reg_Pri_Situacao_Eq_Compensador_Reativo.Click, Btn_Reg_Pri_Subestacao.Click, Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Click,
            Btn_Reg_Pri_Tipo_Classe_Tensao.Click, Btn_Reg_Pri_Tipo_Compensador_Reativo.Click, Btn_Reg_Pri_Tipo_Controle.Click,
            Btn_Reg_Pri_Tipo_Eq_Compensador_Reativo.Click, Btn_Reg_Pri_Tipo_Fase_Conexao.Click, Btn_Reg_Pri_Tipo_Instalacao.Click,
            Btn_Reg_Pri_Tipo_Potencia_Reativa.Click, Btn_Reg_Pri_Tipo_Tensao.Click, Btn_Reg_Pri_Un_Compensador_Reativo.Click,
            Btn_Reg_Prox_Alimentador.Click, Btn_Reg_Prox_Conjunto_Eletrico.Click, Btn_Reg_Prox_Distribuidora.Click, Btn_Reg_Prox_Fabricante.Click,
            Btn_Reg_Prox_Material_Almox.Click, Btn_Reg_Prox_Posicao_Eq_Compensador_Reativo.Click, Btn_Reg_Prox_Proprietario.Click,
            Btn_Reg_Prox_Regiao.Click, Btn_Reg_Prox_Situacao_Eq_Compensador_Reativo.Click, Btn_Reg_Prox_Subestacao.Click,
            Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Click, Btn_Reg_Prox_Tipo_Classe_Tensao.Click, Btn_Reg_Prox_Tipo_Compensador_Reativo.Click,
            Btn_Reg_Prox_Tipo_Controle.Click, Btn_Reg_Prox_Tipo_Eq_Compensador_Reativo.Click, Btn_Reg_Prox_Tipo_Fase_Conexao.Click,
            Btn_Reg_Prox_Tipo_Instalacao.Click, Btn_Reg_Prox_Tipo_Potencia_Reativa.Click, Btn_Reg_Prox_Tipo_Tensao.Click,
            Btn_Reg_Prox_Un_Compensador_Reativo.Click, Btn_Reg_Ult_Alimentador.Click, Btn_Reg_Ult_Conjunto_Eletrico.Click,
            Btn_Reg_Ult_Distribuidora.Click, Btn_Reg_Ult_Fabricante.Click, Btn_Reg_Ult_Material_Almox.Click,
            Btn_Reg_Ult_Posicao_Eq_Compensador_Reativo.Click, Btn_Reg_Ult_Proprietario.Click, Btn_Reg_Ult_Regiao.Click,
            Btn_Reg_Ult_Situacao_Eq_Compensador_Reativo.Click, Btn_Reg_Ult_Subestacao.Click, Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Click,
            Btn_Reg_Ult_Tipo_Classe_Tensao.Click, Btn_Reg_Ult_Tipo_Compensador_Reativo.Click, Btn_Reg_Ult_Tipo_Controle.Click,
            Btn_Reg_Ult_Tipo_Eq_Compensador_Reativo.Click, Btn_Reg_Ult_Tipo_Fase_Conexao.Click, Btn_Reg_Ult_Tipo_Instalacao.Click,
            Btn_Reg_Ult_Tipo_Potencia_Reativa.Click, Btn_Reg_Ult_Tipo_Tensao.Click, Btn_Reg_Ult_Un_Compensador_Reativo.Click
        ' The Ant, Pri, Prox and Ult buttons of every block share this handler. The block's fields
        ' are looked up from the button name with Locked:=True and handed to Navigate_Sub_Tables
        ' together with the sender.
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.Name, Locked:=True))
    End Sub

#End Region

#Region "Rotinas"

    '// Em inclusão cada bloco de sub-tabela recebe o registro padrão.
    Private Sub Initialize_Value_Default()
        ' Fifteen blocks get defaults. Alimentador, Material_Almox, Regiao, Subestacao and
        ' Un_Compensador_Reativo are not in the list and stay empty on inclusion.
        For Each Txt As TextBox In {Txt_Id_Conjunto_Eletrico, Txt_Id_Distribuidora, Txt_Id_Fabricante, Txt_Id_Posicao_Eq_Compensador_Reativo, Txt_Id_Proprietario, Txt_Id_Situacao_Eq_Compensador_Reativo, Txt_Id_Tipo_Capacidade_Elo_Fusivel, Txt_Id_Tipo_Classe_Tensao, Txt_Id_Tipo_Compensador_Reativo, Txt_Id_Tipo_Controle, Txt_Id_Tipo_Eq_Compensador_Reativo, Txt_Id_Tipo_Fase_Conexao, Txt_Id_Tipo_Instalacao, Txt_Id_Tipo_Potencia_Reativa, Txt_Id_Tipo_Tensao}
            ' Each box's name selects its block's fields, which Fill_Fields_Value_Default then
            ' fills from the default record.
            Fill_Fields_Value_Default(Txt, Get_Control_Fields_Sub_Tables(Me, Txt.Name))
        Next
    End Sub

#End Region

End Class
