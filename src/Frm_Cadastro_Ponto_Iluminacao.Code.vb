Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Rel.mod_Impressao

'// Code of the lighting point window, in the pattern of Frm_Cadastro_Un_Consumidor: one table
'// (ponto_iluminacao), its lookup blocks, the coordinates of its notable point and the toolbar.
Partial Public Class Frm_Cadastro_Ponto_Iluminacao

#Region "Load"

    ''' <summary>
    ''' Builds the window from the optional call parameters. A caller that passes an Id above zero
    ''' has that record loaded once the window shows, because the Load handler calls Localizar with
    ''' idbl_Ctrl_Ids. With no parameters, the owner criterion and the exclude-method name become
    ''' empty strings, which later code treats as "no owner restriction" and "no list to notify".
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        InitializeComponent()

        ' This flag gates every focus, key and text handler in the window. It starts on so the
        ' user's first edits trigger lookups. Localizar and the keyboard shortcuts switch it off
        ' while they change fields in code.
        ibln_control_search = True
        ' The table name is kept wrapped in backticks because Save, Exclude, Search and the
        ' printing call all receive it in that form.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The view name is "vw_" plus the bare table name, quoted again. For example,
        ' `ponto_iluminacao` gives `vw_ponto_iluminacao`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' An empty view name is the signal that Initialize_Controls and Localizar use to fall back
        ' to the table itself.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then
            ' IIf turns a missing method name into an empty string. The FormClosing handler then
            ' skips the callback, because it tests the trimmed length.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                ' The toolbar is adapted to the owner criterion only when a specific record was
                ' requested.
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        Else
            istr_Criterion_Owner = String.Empty
            istr_Method_Exclude_Form_List = String.Empty
        End If

        '// the fields of the table are read before the form loads
        Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' Builds the field-to-control map that Localizar later hands to Search. It reads the
        ' view's columns when the view exists, and otherwise the table's. The backticks are
        ' stripped first because this call takes bare names.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
        ' Applies the table's decimal formats to the numeric boxes.
        Set_Format_Field_Decimal(Me, istr_Table_Name)
    End Sub

    '// A new record starts with the default row of each lookup table and formatted coordinates.
    Private Sub Initialize_Value_Default()
        ' Every lookup Id box in this array is filled with its sub-table's default row, through
        ' the fields that Get_Control_Fields_Sub_Tables finds for that box's name. A lookup
        ' missing from this list keeps its previous value on a new record, so a new lookup block
        ' must be added here.
        For Each lctl_Id As TextBox In New TextBox() {Txt_Id_Tipo_Lampada, Txt_Id_Tipo_Luminaria, Txt_Id_Tipo_Braco_Luminaria, Txt_Id_Tipo_Controle_Iluminacao, Txt_Id_Tipo_Eq_Partida_Iluminacao,
                                                      Txt_Id_Reles, Txt_Id_Situacao_Ponto_Iluminacao, Txt_Id_Posicao_Ponto_Iluminacao, Txt_Id_Tipo_Potencia_Iluminacao, Txt_Id_Tipo_Tensao,
                                                      Txt_Id_Tipo_Fase_Conexao, Txt_Id_Tipo_Grupo_Tensao, Txt_Id_Tipo_Grupo_Tarifario, Txt_Id_Tipo_Classe, Txt_Id_Tipo_Classe_Sub,
                                                      Txt_Id_Tipo_Sistema_Atendimento, Txt_Id_Proprietario, Txt_Id_Distribuidora, Txt_Id_Regiao, Txt_Id_Conjunto_Eletrico, Txt_Id_Subestacao,
                                                      Txt_Id_Alimentador, Txt_Id_Cep_Uf, Txt_Id_Cep_Cidade, Txt_Id_Cep_Distrito, Txt_Id_Cep_Bairro, Txt_Id_Cep_Logradouro}
            Fill_Fields_Value_Default(lctl_Id, Get_Control_Fields_Sub_Tables(Me, lctl_Id.Name))
        Next
        ' These coordinate boxes are reformatted through Format_Number_Tag, the same routine their
        ' LostFocus handler uses, so a new record shows them in the same format as an edited one.
        For Each lctl_Coordinate As TextBox In New TextBox() {Txt_F_Nox, Txt_F_Noy, Txt_D_Nox, Txt_D_Noy, Txt_D_Angulo, Txt_T_Nox, Txt_T_Noy, Txt_T_Angulo}
            Format_Number_Tag(lctl_Coordinate)
        Next
    End Sub

    Private Sub Frm_Cadastro_Ponto_Iluminacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only a window with an owner takes the owner's icon and position.
        If Not Owner Is Nothing Then
            Icon = Owner.Icon
            ' When the owner's name carries the list-window prefix, this window is centred on that
            ' list and then moved 30 pixels down.
            If Owner.Name.Contains(CO_Form_List_Prefix) Then Center_Form_By_Owner(Me, Owner) : Top += 30
        End If
        ' Without an owner criterion, the toolbar gets its default layout. With one, the Id box is
        ' locked so the user cannot move to a record outside that owner.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If
        ' This loads the record requested in the constructor. CO_Navigate_Broad is the navigation
        ' mode used here and in Localizar_Sub_Tabelas.
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
    End Sub

    Private Sub Frm_Cadastro_Ponto_Iluminacao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        '// the list window that opened this one is told it closed
        If Not Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            ' CallByName calls the owner's method by its name, with this form as the single
            ' argument. The owner must expose a method with that name and signature, or the call
            ' fails at run time.
            CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

    Private Sub Frm_Cadastro_Ponto_Iluminacao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Returns the opener to the front after this window is gone.
        If Not Owner Is Nothing Then Owner.BringToFront()
    End Sub

#End Region

#Region "Keys"

    Private Sub Frm_Cadastro_Ponto_Iluminacao_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Ctrl plus an arrow key, with no Alt or Shift, steps through records: Up goes to the
        ' first, Left to the previous, Right to the next and Down to the last. Each goes through
        ' the toolbar button, so a disabled or hidden button blocks the shortcut.
        If e.Control AndAlso Not e.Alt AndAlso Not e.Shift Then
            Select Case e.KeyCode
                Case Keys.Up : e.SuppressKeyPress = True : Click_If_Enabled(Tsp_Barra_Opcoes_Tsb_Primeiro)
                Case Keys.Left : e.SuppressKeyPress = True : Click_If_Enabled(Tsp_Barra_Opcoes_Tsb_Anterior)
                Case Keys.Right : e.SuppressKeyPress = True : Click_If_Enabled(Tsp_Barra_Opcoes_Tsb_Proximo)
                Case Keys.Down : e.SuppressKeyPress = True : Click_If_Enabled(Tsp_Barra_Opcoes_Tsb_Ultimo)
            End Select
        End If
    End Sub

    Private Sub Frm_Cadastro_Ponto_Iluminacao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Any combination with Alt or Shift is left to the focused control.
        If e.Alt OrElse e.Shift Then Exit Sub
        ' Lookups are suppressed while a shortcut presses a toolbar button, so focus moves caused
        ' by that button do not start Id searches. The flag is set back on at the end of the
        ' handler.
        ibln_control_search = False
        If e.Control Then
            Select Case e.KeyCode
                Case Keys.N : e.SuppressKeyPress = True : Click_If_Enabled(Tsp_Barra_Opcoes_Tsb_Novo)
                Case Keys.S : e.SuppressKeyPress = True : Click_If_Enabled(Tsp_Barra_Opcoes_Tsb_Salvar)
                Case Keys.E : e.SuppressKeyPress = True : Click_If_Enabled(Tsp_Barra_Opcoes_Tsb_Excluir)
                Case Keys.L : e.SuppressKeyPress = True : Click_If_Enabled(Tsp_Barra_Opcoes_Tsb_Localizar)
                Case Keys.I : e.SuppressKeyPress = True : Click_If_Enabled(Tsp_Barra_Opcoes_Tsb_Imprimir)
                ' Ctrl+F behaves like Escape.
                Case Keys.F : e.SuppressKeyPress = True : Close_Or_New()
            End Select
        Else
            Select Case e.KeyCode
                Case Keys.F2 : e.SuppressKeyPress = True : Click_If_Enabled(Tsp_Barra_Opcoes_Tsb_Novo)
                Case Keys.F3 : e.SuppressKeyPress = True : Click_If_Enabled(Tsp_Barra_Opcoes_Tsb_Localizar)
                Case Keys.F6 : e.SuppressKeyPress = True : Click_If_Enabled(Tsp_Barra_Opcoes_Tsb_Salvar)
                Case Keys.F7 : e.SuppressKeyPress = True : Click_If_Enabled(Tsp_Barra_Opcoes_Tsb_Imprimir)
                Case Keys.F8 : e.SuppressKeyPress = True : Click_If_Enabled(Tsp_Barra_Opcoes_Tsb_Excluir)
                ' F11 and F12 start a capture for the source and drawing points only when their
                ' buttons are enabled. The text-point button has no key.
                Case Keys.F11 : e.SuppressKeyPress = True : If Btn_No_Fonte.Enabled Then Execute_Capture(Btn_No_Fonte)
                Case Keys.F12 : e.SuppressKeyPress = True : If Btn_No_Desenho.Enabled Then Execute_Capture(Btn_No_Desenho)
                Case Keys.Escape : e.SuppressKeyPress = True : Close_Or_New()
                Case Keys.Enter
                    ' The flag is turned back on before focus moves. That way the LostFocus of the
                    ' box being left, and the GotFocus of the next one, do run their lookups, just
                    ' as a Tab would.
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    ' Moves forward through tab stops, into nested containers, without wrapping
                    ' past the last control.
                    SelectNextControl(ActiveControl, True, True, True, False)
            End Select
        End If
        ibln_control_search = True
    End Sub

    Private Sub Click_If_Enabled(ByVal Tsb As ToolStripButton)
        ' Shortcuts obey the toolbar state: a button that is disabled or hidden is never clicked
        ' from the keyboard.
        If Tsb.Enabled AndAlso Tsb.Visible Then Tsb.PerformClick()
    End Sub

    '// Escape and Ctrl+F close the window, or cancel the record being edited (Fechar disabled).
    Private Sub Close_Or_New()
        ' While a record is being edited, Fechar is disabled, so the same key falls through to
        ' Novo and discards the edit.
        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick() Else Click_If_Enabled(Tsp_Barra_Opcoes_Tsb_Novo)
    End Sub

#End Region

#Region "Toolbar"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The toolbar is switched to its "new" state first. The caption read on the next line is
        ' the button's caption after that switch.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The caption is lower-cased and its "&" mnemonic removed before the comparison. When it
        ' differs from CO_Rule_New, the form is filled with defaults and focus goes to the
        ' description. Otherwise focus goes to the Id box, if it is enabled.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            Initialize_Value_Default()
            If Txt_Descricao.Enabled Then Txt_Descricao.Focus()
        ElseIf Txt_Id.Enabled Then
            Txt_Id.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' Text that is not a number becomes 0, which Save receives as the Id to check.
        Dim ldbl_id_reject As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        ' Save's result drives the toolbar. 1 means the record was stored and the buttons are
        ' reset. 2 means a matching record exists but is deactivated. Any other value leaves the
        ' toolbar as it is.
        Dim lint_result As Integer = Save(Me, istr_Table_Name, ldbl_id_reject, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        If lint_result = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lint_result = 2 Then
            '// the record exists but is deactivated
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' Reactivation runs only on Yes. The dialog's default button is No, so pressing
                ' Enter does not reactivate. The buttons reset only if Save_Reactivate succeeds.
                If Save_Reactivate(New String() {istr_Table_Name}, ldbl_id_reject, "", "") Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude reports success. A non-numeric Id is sent as 0.
        If Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
                                                                                           Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves five buttons and tells them apart by whether the lower-cased button
        ' name contains each constant. The tests run in order, so a name matching two constants
        ' takes the first branch.
        With sender.Name.ToString.ToLower
            If .Contains(CO_Btn_Manager_Search) Then
                ' Opens the full search, limited by the owner criterion when there is one.
                Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_Visible_Search, False, False, False, "")
            ElseIf .Contains(CO_Btn_Manager_Next) Then
                ' Next starts from the current Id, or from 0 when the box holds no number.
                Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)
            ElseIf .Contains(CO_Btn_Manager_Previous) Then
                ' Previous starts from 1 when the box holds no number, unlike Next, which starts
                ' from 0.
                Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)
            ElseIf .Contains(CO_Btn_Manager_First) Then
                ' First and Last ignore the Id and pass 0.
                Localizar(0, CO_Navigate_First)
            ElseIf .Contains(CO_Btn_Manager_Last) Then
                Localizar(0, CO_Navigate_Last)
            End If
        End With
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the listing of this table from the BD_Falcon database.
        Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_Table_Name, "", False)
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' A double-click on the status bar shows the audit trail of the current Id, or of Id 0
        ' when the box holds no number.
        Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub

#End Region

#Region "Lookups"

    ''' <summary>
    ''' One handler serves every lookup search button. The sub-table is identified from the button
    ''' name, so a new lookup only needs its button added to this Handles list.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Alimentador.Click, Btn_Localiza_Cep_Bairro.Click, Btn_Localiza_Cep_Cidade.Click,
        Btn_Localiza_Cep_Distrito.Click, Btn_Localiza_Cep_Logradouro.Click, Btn_Localiza_Cep_Uf.Click, Btn_Localiza_Conjunto_Eletrico.Click, Btn_Localiza_Posicao_Ponto_Iluminacao.Click,
        Btn_Localiza_Proprietario.Click, Btn_Localiza_Regiao.Click, Btn_Localiza_Reles.Click, Btn_Localiza_Situacao_Ponto_Iluminacao.Click, Btn_Localiza_Subestacao.Click,
        Btn_Localiza_Tipo_Braco_Luminaria.Click, Btn_Localiza_Tipo_Classe.Click, Btn_Localiza_Tipo_Classe_Sub.Click, Btn_Localiza_Tipo_Controle_Iluminacao.Click,
        Btn_Localiza_Tipo_Eq_Partida_Iluminacao.Click, Btn_Localiza_Tipo_Fase_Conexao.Click, Btn_Localiza_Tipo_Grupo_Tarifario.Click, Btn_Localiza_Tipo_Grupo_Tensao.Click,
        Btn_Localiza_Tipo_Lampada.Click, Btn_Localiza_Tipo_Luminaria.Click, Btn_Localiza_Tipo_Potencia_Iluminacao.Click, Btn_Localiza_Tipo_Sistema_Atendimento.Click,
        Btn_Localiza_Tipo_Tensao.Click, Btn_Localiza_Un_Consumidor.Click, Btn_Localiza_Un_Transformador.Click
        '// address tables are searched within the address already chosen (UF > city > district ...)
        If Valid_Table_Cep(Normalize_Table_Name_Special(sender.Name.ToString)) Then
            ' For address tables, the search receives a criterion built from the address boxes
            ' already filled, so the choices are narrowed by the level above.
            Search_Sub_Table_Click(Me, sender, Get_Criterion_Query_Address(Me, sender.Name), "", "", False)
        Else
            ' All other lookups search their table without extra criteria.
            Search_Sub_Table_Click(Me, sender)
        End If
    End Sub

    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Alimentador.Click, Btn_Cadastro_Cep_Bairro.Click, Btn_Cadastro_Cep_Cidade.Click,
        Btn_Cadastro_Cep_Distrito.Click, Btn_Cadastro_Cep_Logradouro.Click, Btn_Cadastro_Cep_Uf.Click, Btn_Cadastro_Conjunto_Eletrico.Click, Btn_Cadastro_Posicao_Ponto_Iluminacao.Click,
        Btn_Cadastro_Proprietario.Click, Btn_Cadastro_Regiao.Click, Btn_Cadastro_Reles.Click, Btn_Cadastro_Situacao_Ponto_Iluminacao.Click, Btn_Cadastro_Subestacao.Click,
        Btn_Cadastro_Tipo_Braco_Luminaria.Click, Btn_Cadastro_Tipo_Classe.Click, Btn_Cadastro_Tipo_Classe_Sub.Click, Btn_Cadastro_Tipo_Controle_Iluminacao.Click,
        Btn_Cadastro_Tipo_Eq_Partida_Iluminacao.Click, Btn_Cadastro_Tipo_Fase_Conexao.Click, Btn_Cadastro_Tipo_Grupo_Tarifario.Click, Btn_Cadastro_Tipo_Grupo_Tensao.Click,
        Btn_Cadastro_Tipo_Lampada.Click, Btn_Cadastro_Tipo_Luminaria.Click, Btn_Cadastro_Tipo_Potencia_Iluminacao.Click, Btn_Cadastro_Tipo_Sistema_Atendimento.Click,
        Btn_Cadastro_Tipo_Tensao.Click, Btn_Cadastro_Un_Consumidor.Click, Btn_Cadastro_Un_Transformador.Click
        '// opens the lookup's own window on the record its Id box shows
        Dim lcls_Forms As New Call_Forms
        ' The Id box is found by name. CO_Button_Registration in the button name is replaced by
        ' CO_TextBox_Id, and the search includes nested containers.
        Dim lctl_Id As TextBox = Nothing
        ' If several controls share that name, the last TextBox found wins. Controls of other
        ' types are ignored.
        For Each lctl As Control In Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)
            If TypeOf lctl Is TextBox Then lctl_Id = CType(lctl, TextBox)
        Next
        ' With no Id box found, or no number in it, the lookup window opens with Id 0.
        lcls_Forms.Id = IIf(lctl_Id IsNot Nothing AndAlso IsNumeric(lctl_Id.Text), lctl_Id.Text, 0)
        ' Call_Form opens the window for the pressed button, passing the Id.
        Call_Form(Me, sender, lcls_Forms)
    End Sub

    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Pri_Alimentador.Click, Btn_Reg_Ant_Alimentador.Click, Btn_Reg_Prox_Alimentador.Click, Btn_Reg_Ult_Alimentador.Click,
        Btn_Reg_Pri_Cep_Bairro.Click, Btn_Reg_Ant_Cep_Bairro.Click, Btn_Reg_Prox_Cep_Bairro.Click, Btn_Reg_Ult_Cep_Bairro.Click,
        Btn_Reg_Pri_Cep_Cidade.Click, Btn_Reg_Ant_Cep_Cidade.Click, Btn_Reg_Prox_Cep_Cidade.Click, Btn_Reg_Ult_Cep_Cidade.Click,
        Btn_Reg_Pri_Cep_Distrito.Click, Btn_Reg_Ant_Cep_Distrito.Click, Btn_Reg_Prox_Cep_Distrito.Click, Btn_Reg_Ult_Cep_Distrito.Click,
        Btn_Reg_Pri_Cep_Logradouro.Click, Btn_Reg_Ant_Cep_Logradouro.Click, Btn_Reg_Prox_Cep_Logradouro.Click, Btn_Reg_Ult_Cep_Logradouro.Click,
        Btn_Reg_Pri_Cep_Uf.Click, Btn_Reg_Ant_Cep_Uf.Click, Btn_Reg_Prox_Cep_Uf.Click, Btn_Reg_Ult_Cep_Uf.Click,
        Btn_Reg_Pri_Conjunto_Eletrico.Click, Btn_Reg_Ant_Conjunto_Eletrico.Click, Btn_Reg_Prox_Conjunto_Eletrico.Click, Btn_Reg_Ult_Conjunto_Eletrico.Click,
        Btn_Reg_Pri_Posicao_Ponto_Iluminacao.Click, Btn_Reg_Ant_Posicao_Ponto_Iluminacao.Click, Btn_Reg_Prox_Posicao_Ponto_Iluminacao.Click, Btn_Reg_Ult_Posicao_Ponto_Iluminacao.Click,
        Btn_Reg_Pri_Proprietario.Click, Btn_Reg_Ant_Proprietario.Click, Btn_Reg_Prox_Proprietario.Click, Btn_Reg_Ult_Proprietario.Click,
        Btn_Reg_Pri_Regiao.Click, Btn_Reg_Ant_Regiao.Click, Btn_Reg_Prox_Regiao.Click, Btn_Reg_Ult_Regiao.Click,
        Btn_Reg_Pri_Reles.Click, Btn_Reg_Ant_Reles.Click, Btn_Reg_Prox_Reles.Click, Btn_Reg_Ult_Reles.Click,
        Btn_Reg_Pri_Situacao_Ponto_Iluminacao.Click, Btn_Reg_Ant_Situacao_Ponto_Iluminacao.Click, Btn_Reg_Prox_Situacao_Ponto_Iluminacao.Click, Btn_Reg_Ult_Situacao_Ponto_Iluminacao.Click,
        Btn_Reg_Pri_Subestacao.Click, Btn_Reg_Ant_Subestacao.Click, Btn_Reg_Prox_Subestacao.Click, Btn_Reg_Ult_Subestacao.Click,
        Btn_Reg_Pri_Tipo_Braco_Luminaria.Click, Btn_Reg_Ant_Tipo_Braco_Luminaria.Click, Btn_Reg_Prox_Tipo_Braco_Luminaria.Click, Btn_Reg_Ult_Tipo_Braco_Luminaria.Click,
        Btn_Reg_Pri_Tipo_Classe.Click, Btn_Reg_Ant_Tipo_Classe.Click, Btn_Reg_Prox_Tipo_Classe.Click, Btn_Reg_Ult_Tipo_Classe.Click,
        Btn_Reg_Pri_Tipo_Classe_Sub.Click, Btn_Reg_Ant_Tipo_Classe_Sub.Click, Btn_Reg_Prox_Tipo_Classe_Sub.Click, Btn_Reg_Ult_Tipo_Classe_Sub.Click,
        Btn_Reg_Pri_Tipo_Controle_Iluminacao.Click, Btn_Reg_Ant_Tipo_Controle_Iluminacao.Click, Btn_Reg_Prox_Tipo_Controle_Iluminacao.Click, Btn_Reg_Ult_Tipo_Controle_Iluminacao.Click,
        Btn_Reg_Pri_Tipo_Eq_Partida_Iluminacao.Click, Btn_Reg_Ant_Tipo_Eq_Partida_Iluminacao.Click, Btn_Reg_Prox_Tipo_Eq_Partida_Iluminacao.Click, Btn_Reg_Ult_Tipo_Eq_Partida_Iluminacao.Click,
        Btn_Reg_Pri_Tipo_Fase_Conexao.Click, Btn_Reg_Ant_Tipo_Fase_Conexao.Click, Btn_Reg_Prox_Tipo_Fase_Conexao.Click, Btn_Reg_Ult_Tipo_Fase_Conexao.Click,
        Btn_Reg_Pri_Tipo_Grupo_Tarifario.Click, Btn_Reg_Ant_Tipo_Grupo_Tarifario.Click, Btn_Reg_Prox_Tipo_Grupo_Tarifario.Click, Btn_Reg_Ult_Tipo_Grupo_Tarifario.Click,
        Btn_Reg_Pri_Tipo_Grupo_Tensao.Click, Btn_Reg_Ant_Tipo_Grupo_Tensao.Click, Btn_Reg_Prox_Tipo_Grupo_Tensao.Click, Btn_Reg_Ult_Tipo_Grupo_Tensao.Click,
        Btn_Reg_Pri_Tipo_Lampada.Click, Btn_Reg_Ant_Tipo_Lampada.Click, Btn_Reg_Prox_Tipo_Lampada.Click, Btn_Reg_Ult_Tipo_Lampada.Click,
        Btn_Reg_Pri_Tipo_Luminaria.Click, Btn_Reg_Ant_Tipo_Luminaria.Click, Btn_Reg_Prox_Tipo_Luminaria.Click, Btn_Reg_Ult_Tipo_Luminaria.Click,
        Btn_Reg_Pri_Tipo_Potencia_Iluminacao.Click, Btn_Reg_Ant_Tipo_Potencia_Iluminacao.Click, Btn_Reg_Prox_Tipo_Potencia_Iluminacao.Click, Btn_Reg_Ult_Tipo_Potencia_Iluminacao.Click,
        Btn_Reg_Pri_Tipo_Sistema_Atendimento.Click, Btn_Reg_Ant_Tipo_Sistema_Atendimento.Click, Btn_Reg_Prox_Tipo_Sistema_Atendimento.Click, Btn_Reg_Ult_Tipo_Sistema_Atendimento.Click,
        Btn_Reg_Pri_Tipo_Tensao.Click, Btn_Reg_Ant_Tipo_Tensao.Click, Btn_Reg_Prox_Tipo_Tensao.Click, Btn_Reg_Ult_Tipo_Tensao.Click,
        Btn_Reg_Pri_Un_Consumidor.Click, Btn_Reg_Ant_Un_Consumidor.Click, Btn_Reg_Prox_Un_Consumidor.Click, Btn_Reg_Ult_Un_Consumidor.Click,
        Btn_Reg_Pri_Un_Transformador.Click, Btn_Reg_Ant_Un_Transformador.Click, Btn_Reg_Prox_Un_Transformador.Click, Btn_Reg_Ult_Un_Transformador.Click
        ' Steps through the records of a lookup table. It passes the lookup's fields with Locked
        ' set, and those fields receive the record reached.
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.Name, Locked:=True))
    End Sub

    ''' <summary>
    ''' Public entry point for loading a record by Id or by navigation mode. It is called from Load,
    ''' from the toolbar and from Txt_Id_LostFocus.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        ' Lookups are switched off while Search fills the controls. Otherwise the Id boxes it
        ' fills would start lookups of their own.
        ibln_control_search = False
        ' Reads from the view when it exists, and otherwise from the table, using the field map
        ' built in Initialize_Controls.
        Dim lint_Result As Integer = Search(Me, ICtrl_Fields_Control_Search, CType(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), String), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        If lint_Result = 1 Then
            ' On a hit, the loaded Id becomes the baseline that the LostFocus handlers compare
            ' against, so leaving the box unchanged does not reload it.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        ElseIf lint_Result = 0 AndAlso Txt_Id.Enabled Then
            Txt_Id.Text = 0
            Txt_Id.Focus()
        End If
        ' Any result from 0 up refreshes the toolbar. A negative result leaves the toolbar as it
        ' was.
        If lint_Result > -1 Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        ' Search may change which controls are enabled, so the lock on the Id under an owner
        ' criterion is applied again here.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ibln_control_search = True
    End Sub

    ''' <summary>
    ''' Public entry point that fills a lookup block from an Id and a table name. The backticks are
    ''' stripped because Get_Control_Fields_Sub_Tables takes bare names.
    ''' </summary>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, ""), "", CO_Navigate_Broad, "", "", Nothing)
    End Sub

#End Region

#Region "Fields"

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        ' The lookup is skipped while the search flag is off.
        If ibln_control_search Then
            ' A positive number starts a search only if it differs from the Id recorded when the
            ' box got focus. For example, entering with 12 and leaving with 12 does nothing, while
            ' leaving with 15 calls Localizar(15).
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = CDbl(sender.Text) Then Localizar(sender.Text)
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 in the record Id box opens the full search through the Localizar button.
        If e.KeyCode = Keys.F3 Then e.SuppressKeyPress = True : Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus, Txt_Id_Alimentador.GotFocus, Txt_Id_Cep_Bairro.GotFocus, Txt_Id_Cep_Cidade.GotFocus,
        Txt_Id_Cep_Distrito.GotFocus, Txt_Id_Cep_Logradouro.GotFocus, Txt_Id_Cep_Uf.GotFocus, Txt_Id_Conjunto_Eletrico.GotFocus, Txt_Id_Distribuidora.GotFocus,
        Txt_Id_Posicao_Ponto_Iluminacao.GotFocus, Txt_Id_Proprietario.GotFocus, Txt_Id_Regiao.GotFocus, Txt_Id_Situacao_Ponto_Iluminacao.GotFocus, Txt_Id_Subestacao.GotFocus,
        Txt_Id_Tipo_Braco_Luminaria.GotFocus, Txt_Id_Tipo_Classe.GotFocus, Txt_Id_Tipo_Classe_Sub.GotFocus, Txt_Id_Tipo_Controle_Iluminacao.GotFocus,
        Txt_Id_Tipo_Eq_Partida_Iluminacao.GotFocus, Txt_Id_Tipo_Fase_Conexao.GotFocus, Txt_Id_Tipo_Grupo_Tarifario.GotFocus, Txt_Id_Tipo_Grupo_Tensao.GotFocus,
        Txt_Id_Tipo_Lampada.GotFocus, Txt_Id_Tipo_Luminaria.GotFocus, Txt_Id_Tipo_Potencia_Iluminacao.GotFocus, Txt_Id_Tipo_Sistema_Atendimento.GotFocus,
        Txt_Id_Tipo_Tensao.GotFocus, Txt_Id_Un_Transformador.GotFocus
        ' Selects the text and records the Id as the baseline for the LostFocus checks. One field,
        ' idbl_Ctrl_Ids, holds this baseline for the record Id and for every lookup Id. It is also
        ' overwritten when Localizar loads a record.
        If ibln_control_search Then
            sender.SelectAll()
            ' A box that holds no number records 0, so any positive value typed afterwards counts
            ' as a change.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress, Txt_Id_Alimentador.KeyPress, Txt_Id_Cep_Bairro.KeyPress, Txt_Id_Cep_Cidade.KeyPress,
        Txt_Id_Cep_Distrito.KeyPress, Txt_Id_Cep_Logradouro.KeyPress, Txt_Id_Cep_Uf.KeyPress, Txt_Id_Conjunto_Eletrico.KeyPress, Txt_Id_Distribuidora.KeyPress,
        Txt_Id_Posicao_Ponto_Iluminacao.KeyPress, Txt_Id_Proprietario.KeyPress, Txt_Id_Regiao.KeyPress, Txt_Id_Situacao_Ponto_Iluminacao.KeyPress, Txt_Id_Subestacao.KeyPress,
        Txt_Id_Tipo_Braco_Luminaria.KeyPress, Txt_Id_Tipo_Classe.KeyPress, Txt_Id_Tipo_Classe_Sub.KeyPress, Txt_Id_Tipo_Controle_Iluminacao.KeyPress,
        Txt_Id_Tipo_Eq_Partida_Iluminacao.KeyPress, Txt_Id_Tipo_Fase_Conexao.KeyPress, Txt_Id_Tipo_Grupo_Tarifario.KeyPress, Txt_Id_Tipo_Grupo_Tensao.KeyPress,
        Txt_Id_Tipo_Lampada.KeyPress, Txt_Id_Tipo_Luminaria.KeyPress, Txt_Id_Tipo_Potencia_Iluminacao.KeyPress, Txt_Id_Tipo_Sistema_Atendimento.KeyPress,
        Txt_Id_Tipo_Tensao.KeyPress, Txt_Id_Un_Transformador.KeyPress, Txt_Qt_Lampadas.KeyPress, Txt_Qt_Ligadas.KeyPress, Txt_D_Fixar.KeyPress, Txt_T_Fixar.KeyPress
        ' Only whole-number input is allowed in the Id boxes, in the two counts and in the two
        ' "Fixar" boxes.
        Integer_Only(e.KeyChar)
    End Sub

    '// F3 on a lookup Id box runs that lookup's search button
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Alimentador.KeyDown, Txt_Id_Cep_Bairro.KeyDown, Txt_Id_Cep_Cidade.KeyDown,
        Txt_Id_Cep_Distrito.KeyDown, Txt_Id_Cep_Logradouro.KeyDown, Txt_Id_Cep_Uf.KeyDown, Txt_Id_Conjunto_Eletrico.KeyDown, Txt_Id_Distribuidora.KeyDown,
        Txt_Id_Posicao_Ponto_Iluminacao.KeyDown, Txt_Id_Proprietario.KeyDown, Txt_Id_Regiao.KeyDown, Txt_Id_Situacao_Ponto_Iluminacao.KeyDown, Txt_Id_Subestacao.KeyDown,
        Txt_Id_Tipo_Braco_Luminaria.KeyDown, Txt_Id_Tipo_Classe.KeyDown, Txt_Id_Tipo_Classe_Sub.KeyDown, Txt_Id_Tipo_Controle_Iluminacao.KeyDown,
        Txt_Id_Tipo_Eq_Partida_Iluminacao.KeyDown, Txt_Id_Tipo_Fase_Conexao.KeyDown, Txt_Id_Tipo_Grupo_Tarifario.KeyDown, Txt_Id_Tipo_Grupo_Tensao.KeyDown,
        Txt_Id_Tipo_Lampada.KeyDown, Txt_Id_Tipo_Luminaria.KeyDown, Txt_Id_Tipo_Potencia_Iluminacao.KeyDown, Txt_Id_Tipo_Sistema_Atendimento.KeyDown,
        Txt_Id_Tipo_Tensao.KeyDown, Txt_Id_Un_Transformador.KeyDown
        ' The matching search button is found by swapping CO_TextBox_Id for CO_Button_Search in
        ' the box name.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Dim lbtn As Button = Nothing
            For Each lctl As Control In Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)
                If TypeOf lctl Is Button Then lbtn = CType(lctl, Button)
            Next
            ' The search method is called by its name through CallByName, with the button found
            ' (or Nothing) and the key event as arguments.
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, lbtn, e)
        End If
    End Sub

    '// typing in an address box clears the boxes below it (city clears district, district clears ...)
    Private Sub Txt_Id_Cep_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Id_Cep_Uf.KeyUp, Txt_Id_Cep_Cidade.KeyUp, Txt_Id_Cep_Distrito.KeyUp, Txt_Id_Cep_Bairro.KeyUp, Txt_Id_Cep_Logradouro.KeyUp
        ' This runs on key release only while lookups are enabled, so fields filled in code are
        ' not cleared.
        If ibln_control_search Then Set_Enable_Clear_Address(Me)
    End Sub

    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Alimentador.LostFocus, Txt_Id_Cep_Bairro.LostFocus, Txt_Id_Cep_Cidade.LostFocus,
        Txt_Id_Cep_Distrito.LostFocus, Txt_Id_Cep_Logradouro.LostFocus, Txt_Id_Cep_Uf.LostFocus, Txt_Id_Conjunto_Eletrico.LostFocus, Txt_Id_Distribuidora.LostFocus,
        Txt_Id_Posicao_Ponto_Iluminacao.LostFocus, Txt_Id_Proprietario.LostFocus, Txt_Id_Regiao.LostFocus, Txt_Id_Situacao_Ponto_Iluminacao.LostFocus, Txt_Id_Subestacao.LostFocus,
        Txt_Id_Tipo_Braco_Luminaria.LostFocus, Txt_Id_Tipo_Classe.LostFocus, Txt_Id_Tipo_Classe_Sub.LostFocus, Txt_Id_Tipo_Controle_Iluminacao.LostFocus,
        Txt_Id_Tipo_Eq_Partida_Iluminacao.LostFocus, Txt_Id_Tipo_Fase_Conexao.LostFocus, Txt_Id_Tipo_Grupo_Tarifario.LostFocus, Txt_Id_Tipo_Grupo_Tensao.LostFocus,
        Txt_Id_Tipo_Lampada.LostFocus, Txt_Id_Tipo_Luminaria.LostFocus, Txt_Id_Tipo_Potencia_Iluminacao.LostFocus, Txt_Id_Tipo_Sistema_Atendimento.LostFocus,
        Txt_Id_Tipo_Tensao.LostFocus, Txt_Id_Un_Consumidor.LostFocus, Txt_Id_Un_Transformador.LostFocus
        ' A lookup runs only for a positive number that changed since the box got focus. Zero,
        ' blank or non-numeric text leaves the block as it is.
        If ibln_control_search AndAlso CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then
            If Not idbl_Ctrl_Ids = CDbl(sender.Text) Then Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.Name))
        End If
    End Sub

    '// a new feeder or substation changes the electrical set the point belongs to
    Private Sub Txt_Id_Rule_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Alimentador.TextChanged, Txt_Id_Subestacao.TextChanged
        ' Unlike the LostFocus handler, this one searches on every change, but only while the box
        ' has focus. Values written in code into an unfocused box, such as the one set by the
        ' Update-address button, do not start a search here.
        If ibln_control_search AndAlso sender.Focused Then Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.Name))
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        ' Selects the whole text on focus, so typing replaces it.
        If ibln_control_search Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' On leaving the description box, its text is passed through Get_First_ToUpper.
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

    Private Sub Other_Fields_Numeric_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_D_Angulo.KeyPress, Txt_D_Nox.KeyPress, Txt_D_Noy.KeyPress, Txt_F_Nox.KeyPress,
        Txt_F_Noy.KeyPress, Txt_T_Angulo.KeyPress, Txt_T_Nox.KeyPress, Txt_T_Noy.KeyPress, Txt_Fator_Potencia.KeyPress, Txt_Pd_Reator.KeyPress, Txt_Potencia_Lampada.KeyPress,
        Txt_Potencia_Reator.KeyPress, Txt_Pw_Reator.KeyPress, Txt_Pw_Rele.KeyPress
        ' Every measurement box shares the same decimal filter, with the limits 19 and 3.
        Decimal_Only(sender, e, 19, 3)
    End Sub

    Private Sub Other_Fields_Numeric_GotFocus(sender As Object, e As EventArgs) Handles Txt_D_Angulo.GotFocus, Txt_D_Nox.GotFocus, Txt_D_Noy.GotFocus, Txt_F_Nox.GotFocus,
        Txt_F_Noy.GotFocus, Txt_T_Angulo.GotFocus, Txt_T_Nox.GotFocus, Txt_T_Noy.GotFocus, Txt_Fator_Potencia.GotFocus, Txt_Pd_Reator.GotFocus, Txt_Potencia_Lampada.GotFocus,
        Txt_Potencia_Reator.GotFocus, Txt_Pw_Reator.GotFocus, Txt_Pw_Rele.GotFocus
        If ibln_control_search Then
            ' On focus, the formatted text is replaced by its plain number so it can be edited.
            ' Text that is not a number becomes 0.
            sender.Text = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_Numeric_LostFocus(sender As Object, e As EventArgs) Handles Txt_D_Angulo.LostFocus, Txt_D_Nox.LostFocus, Txt_D_Noy.LostFocus, Txt_F_Nox.LostFocus,
        Txt_F_Noy.LostFocus, Txt_T_Angulo.LostFocus, Txt_T_Nox.LostFocus, Txt_T_Noy.LostFocus, Txt_Fator_Potencia.LostFocus, Txt_Pd_Reator.LostFocus, Txt_Potencia_Lampada.LostFocus,
        Txt_Potencia_Reator.LostFocus, Txt_Pw_Reator.LostFocus, Txt_Pw_Rele.LostFocus
        ' On leaving, the number is formatted again through Format_Number_Tag. Together with the
        ' GotFocus handler, this keeps the display format only while the box is not being edited.
        If ibln_control_search Then Format_Number_Tag(sender)
    End Sub

    '// lamps with their own meter are billed by the meter, so the lit count can be set only without it
    Private Sub Chk_Lampada_Medicao_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Lampada_Medicao.CheckedChanged
        ' A checked box makes the lit count read-only.
        Txt_Qt_Ligadas.ReadOnly = Chk_Lampada_Medicao.Checked
        ' The count is also removed from the Tab order while read-only.
        Txt_Qt_Ligadas.TabStop = Not Chk_Lampada_Medicao.Checked
    End Sub

#End Region

#Region "Coordinates"

    Private Sub Btn_No_Capture_Click(sender As Object, e As EventArgs) Handles Btn_No_Fonte.Click, Btn_No_Desenho.Click, Btn_No_Texto.Click
        ' The cast lets the three capture buttons share Execute_Capture with the F11 and F12 keys.
        Execute_Capture(CType(sender, Button))
    End Sub

    '// With no source point yet, the notable point typed gives the coordinates; otherwise the owner
    '// (the drawing host) is asked to pick the point for the pressed button.
    Private Sub Execute_Capture(ByVal Btn_Action As Button)
        ' The source point is filled from the typed notable point only when both source
        ' coordinates are 0 and a notable point Id above 0 is present. Otherwise the capture goes
        ' to the owner.
        If CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) = 0 AndAlso CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) = 0 AndAlso
           CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0)) > 0 Then
            ' lxy holds X at index 0 and Y at index 1. For example, with the source at (0,0) and
            ' notable point 55, the source takes point 55's coordinates.
            Dim lxy() As Double = Get_NoX_NoY_Notable_Point(CLng(Txt_Id_Ponto_Notavel.Text))
            Txt_F_Nox.Text = lxy(0) : Txt_F_Noy.Text = lxy(1)
            ' The drawing point copies the same coordinates only when it is still at (0,0), so a
            ' drawing position already set is kept.
            If CDbl(IIf(IsNumeric(Txt_D_Nox.Text), Txt_D_Nox.Text, 0)) = 0 AndAlso CDbl(IIf(IsNumeric(Txt_D_Noy.Text), Txt_D_Noy.Text, 0)) = 0 Then
                Txt_D_Nox.Text = lxy(0) : Txt_D_Noy.Text = lxy(1)
            End If
            Format_Number_Tag(Txt_F_Nox) : Format_Number_Tag(Txt_F_Noy)
            ' Refreshes the notable point's lookup fields to match the Id used.
            Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel.Name))
        ElseIf Owner IsNot Nothing Then
            ' The pressed button is stored so that Capture_NoX_NoY, called back later by the
            ' owner, knows which boxes to fill.
            Captura_Button_Owner = Btn_Action
            ' The source button asks the owner to pick a notable point. The drawing and text
            ' buttons ask for a plain Cartesian point.
            Call_Method = IIf(Btn_Action Is Btn_No_Fonte, CO_Method_Call_Search_Notable_Point, CO_Method_Call_Search_Ponto_Cartesiano)
            ' The boxes follow the button: F for the source, D for the drawing, and T for the text
            ' point, which is the fallback of both IIf calls.
            Dim lx As TextBox = IIf(Btn_Action Is Btn_No_Fonte, Txt_F_Nox, IIf(Btn_Action Is Btn_No_Desenho, Txt_D_Nox, Txt_T_Nox))
            Dim ly As TextBox = IIf(Btn_Action Is Btn_No_Fonte, Txt_F_Noy, IIf(Btn_Action Is Btn_No_Desenho, Txt_D_Noy, Txt_T_Noy))
            ' The current coordinates are handed over as the starting point of the capture.
            ' Non-numeric text is sent as 0.
            Captura_NoX = IIf(IsNumeric(lx.Text), lx.Text, 0)
            Captura_NoY = IIf(IsNumeric(ly.Text), ly.Text, 0)
            ' The owner is asked to run its plotting method by name, with this form as the
            ' argument. With no owner, and the source condition above not met, pressing the button
            ' does nothing.
            CallByName(Owner, CO_Method_Call_Plotting, CallType.Method, Me)
        End If
    End Sub

    '// Called back by the owner after the capture: the source button takes the notable point picked and its
    '// coordinates; the drawing and text buttons take the captured coordinates.
    Public Sub Capture_NoX_NoY()
        ' Nothing happens unless Execute_Capture recorded a button first.
        If Captura_Button_Owner Is Nothing Then Exit Sub
        ' Buttons are matched by name against the three capture buttons. A button matching none of
        ' them changes nothing.
        If Captura_Button_Owner.Name = Btn_No_Fonte.Name Then
            ' A notable point Id of 0 or less from the owner means nothing was picked, and the
            ' source boxes keep their values.
            If Captura_Id_Notable_Point > 0 Then
                Dim lxy() As Double = Get_NoX_NoY_Notable_Point(Captura_Id_Notable_Point)
                ' The Id box, the source coordinates and the lookup fields are all updated
                ' together, so the source point stays consistent with its notable point.
                Txt_Id_Ponto_Notavel.Text = Captura_Id_Notable_Point
                Txt_F_Nox.Text = lxy(0) : Txt_F_Noy.Text = lxy(1)
                Format_Number_Tag(Txt_F_Nox) : Format_Number_Tag(Txt_F_Noy)
                Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel.Name))
            End If
        ElseIf Captura_Button_Owner.Name = Btn_No_Desenho.Name Then
            ' The drawing point takes the captured coordinates and is reformatted at once, since
            ' no LostFocus will follow.
            Txt_D_Nox.Text = Captura_NoX : Txt_D_Noy.Text = Captura_NoY
            Format_Number_Tag(Txt_D_Nox) : Format_Number_Tag(Txt_D_Noy)
        ElseIf Captura_Button_Owner.Name = Btn_No_Texto.Name Then
            ' The text point is handled the same way as the drawing point, with its own pair of
            ' boxes.
            Txt_T_Nox.Text = Captura_NoX : Txt_T_Noy.Text = Captura_NoY
            Format_Number_Tag(Txt_T_Nox) : Format_Number_Tag(Txt_T_Noy)
        End If
    End Sub

    '// fills the region and substation of the lighting point from its notable point
    Private Sub Btn_Update_Address_Notable_Point_Click(sender As Object, e As EventArgs) Handles Btn_Update_Address_Notable_Point.Click
        ' Text that is not a number gives 0, which is rejected just below.
        Dim ldbl_Ponto As Double = CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0))
        If ldbl_Ponto <= 0 Then
            MessageBox.Show("Informe o ponto notável do ponto de iluminação!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The region comes from the notable point alone.
        Txt_Id_Regiao.Text = Get_Id_Region_Notable_Point(ldbl_Ponto)
        ' The substation also depends on the position box, with 0 used when that box holds no
        ' number.
        Txt_Id_Subestacao.Text = Get_Id_Substation_In_Notable_Point(ldbl_Ponto, CInt(IIf(IsNumeric(Txt_Posicao.Text), Txt_Posicao.Text, 0)))
        ' Writing the Ids in code does not trigger the lookups, because the TextChanged handler
        ' requires focus and no LostFocus occurs. This loop therefore loads both lookup blocks
        ' explicitly.
        For Each lctl_Id As TextBox In New TextBox() {Txt_Id_Regiao, Txt_Id_Subestacao}
            Search_Sub_Table_LostFocus(Me, lctl_Id, Get_Control_Fields_Sub_Tables(Me, lctl_Id.Name))
        Next
    End Sub

#End Region

End Class
