' Runs an edit form for one database table whose name comes from the form's own name, and reads
' through a matching "vw_" view when one exists. The constructor resolves the table and view
' names, takes optional caller parameters (owner criterion, close callback, preset id) and
' collects the controls bound to columns. Load then sets the toolbar and, when an id was preset,
' fetches that record through Localizar. Toolbar buttons and keyboard shortcuts all lead to shared
' helpers for saving, excluding, searching, printing and auditing, keyed by the table name and the
' Id text box. The ibln_control_search flag is turned off while a key is handled or a record
' loads, so the focus and drawing handlers skip their work during those steps.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Rel.mod_Impressao

Partial Public Class Frm_Cadastro_Posicao_Conjunto_Medicao
    'Variáveis de instância
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded or focused. Txt_Id_LostFocus compares the typed id with it so
    ''' the same record is not searched again, and a positive value set by the constructor makes
    ''' Load fetch that record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Guard flag, False while a key is being handled or Localizar is filling fields and True
    ''' otherwise. The GotFocus, LostFocus and DrawItem handlers act only when it is True, so focus
    ''' moves and field filling done by code do not start another search or reformat text.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form. FormClosing calls it with this form as the argument, and
    ''' an empty value means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    'Variáveis de escopo
    Dim istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Cleared when the view does not exist, which makes every later choice between view and table
    ''' fall back to the table.
    ''' </summary>
    Dim istr_View_Name As String = String.Empty
    Dim ICtrl_Fields_Control_Search As Control() = Nothing

    ''' <summary>
    ''' Parameters_Forms is optional. With Nothing the form opens with no owner criterion, no close
    ''' callback and no preset record.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        'Chamda necessária para o iniciador de controles.
        InitializeComponent()

        'obtém nome da tabela a partir do nome do formulário permitindo assim camuflar o nome da tabela
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"

        'sensição de View, onde o nome da mesma é determinaod por ´vw_´ seguido do nome da tabela sem os `  exemplo ´vw_Nome_tabela`
        istr_View_Name = "`" & "vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' The existence check uses the view name with its backticks.
        If Not Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If
        If Not IsNothing(Parameters_Forms) Then

            'Se existir o Form_List na lista de métodos, ele é excluido pois o mesmo é utilizado para abrir, campo usado no frm_list
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            'Método de pesquisa setado, caso for vindo de uma outra chamada
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            'codigo pre setado
            If Parameters_Forms.Id > 0 Then
                ' Only a positive id is kept, and the toolbar is set up for the owner criterion
                ' only in this case.
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'prepara vetor com dos controles que serão usados na  localização 
        ' ICtrl_Fields_Control_Search is filled here on the UI thread, before Load can call
        ' Localizar, which hands that field to Search.
        Initialize_Controls()
    End Sub
    Private Sub Initialize_Controls()
        ' The column source is the view name without backticks when the view exists, otherwise the
        ' table name. This is the same choice Localizar makes for the name it hands to Search, so
        ' both use one source.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
    Private Sub Frm_Cadastro_Posicao_Conjunto_Medicao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'SETA ICONE DO FORMULÁRIO
        If Not Nothing Is Me.Owner Then
            Me.Icon = Me.Owner.Icon
            ' The form is centered over its owner and shifted 30 pixels down only when the owner's
            ' name contains the list-form prefix.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                'Conta a sombra
                Me.Top = Me.Top + 30
            End If
        End If
        'Criterio de pesquisa setado, caso o mesmo exista, caso contrário  caso sejá vindo de Frm_list
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' With no owner criterion, the toolbar gets its default state using the Exclude
            ' button's text as the state key. With a criterion, the Id box is locked so the user
            ' cannot switch records.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If
        'carrega ícone de sinaleiras (imagens)
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.Resources.ResourceManager, "sinal_")
        ' Fetches the preset record with broad navigation, after the image combo has been filled.
        ' Ids of zero or less are skipped.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub
    Private Sub Frm_Cadastro_Posicao_Conjunto_Medicao_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'Passa o foco ao form pai desde que não seja frm_list
        If Not Nothing Is Me.Owner Then _
            Me.Owner.BringToFront()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Runs before FormClosed. The owner callback is invoked by name through late binding, so a
    ''' wrong method name fails only at run time.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Conjunto_Medicao_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'Retira o form da coleção de forms abertos quando fechado para que possa ser aberto novamente
        If Not Nothing Is Owner AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub
    'Tecla de Atalho tipo: Edit, Helper, Localizar, Relatório, Etc. ... que não contém caixas (texto ou nummérica) com foco. 
    Private Sub Frm_Cadastro_Posicao_Conjunto_Medicao_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Only Ctrl without Alt or Shift is handled here. Ctrl+Up, Left, Right and Down click
        ' first, previous, next and last, and Ctrl+F3 clicks search, each only when that button is
        ' enabled.
        If e.Control Then
            If e.Alt Then

            ElseIf e.Shift Then
            Else
                Select Case e.KeyCode 'para pesquisar use e teclas abaixo para teclas sem conflitos com outros controles
                    Case Keys.Up : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub
    Private Sub Frm_Cadastro_Posicao_Conjunto_Medicao_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' The flag is cleared before any Ctrl shortcut runs and set again afterwards, so buttons
        ' clicked from here load records without the focus handlers starting a second search.
        If e.Control Then 'para tecla combinadas com ctrl + 
            ibln_control_search = False
            Select Case e.KeyCode 'para pesquisar use e teclas abaixo para teclas sem conflitos com outros controles
                ' Ctrl+A and Ctrl+B are only suppressed and trigger no action.
                Case Keys.A : e.SuppressKeyPress = True
                Case Keys.N : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B : e.SuppressKeyPress = True
                Case Keys.P : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                ' Ctrl+F clicks Close when Close is enabled. Otherwise it clicks New if New is
                ' enabled and visible.
                Case Keys.F : e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                    'Libera ao sistema controles e comportamentos abaixo
                Case Keys.C
                ' This case and the empty cases after it, like C above, neither suppress the key
                ' nor act, so these keys reach the focused control.
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        Else
            If e.Alt Then

            ElseIf e.Shift Then
            Else 'para teclar sem combinadas com ctrl + 
                ' Plain keys with no modifier: F2, F3, F6, F7, F8 and F10 click New, Search, Save,
                ' Print, Exclude and Default, each only when that button is enabled and visible.
                ibln_control_search = False
                Select Case e.KeyCode 'para pesquisar use e teclas abaixo para teclas sem conflitos com outros controles
                    Case Keys.F2 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick() 'Criar Novo Cadastro
                    Case Keys.F3 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5 : e.SuppressKeyPress = True

                    Case Keys.F6 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11 : e.SuppressKeyPress = True
                    Case Keys.F12 : e.SuppressKeyPress = True
                    ' Escape follows the same rule as Ctrl+F: it closes the form if Close is
                    ' enabled, and otherwise falls back to New.
                    Case Keys.Escape : e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' Enter moves focus to the next tab stop. The flag is set True first so the
                    ' focus handlers of the fields being left and entered do run, which lets a
                    ' typed id trigger its search.
                    Case Keys.Enter : ibln_control_search = True : e.SuppressKeyPress = True : SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                    Case Keys.F9
                End Select
                ibln_control_search = True
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click 'Retorna ao form Pai
        Me.Close()

    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click 'Novo Cadastro
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        'insere focus no item Id
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        End If

        'carrega ícone sinaleira inicial
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.Resources.ResourceManager, "sinal_")
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click  'Salva Cadastro
        Dim Idt_Return_Save As Integer = -1
        ' Non-numeric Id text becomes 0.
        Dim Dbl_Ctrl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        ' The image list and its key are passed as parallel one-element arrays, so entry 0 of each
        ' array forms one pair.
        Dim Img_Images_List_Parameter() As ImageList = New ImageList() {Igl_Sinaleira}
        Dim Str_Images_List_Parameter_Key As String() = New String() {CO_ImageList_Image_Position}
        Idt_Return_Save = Save(Me, istr_Table_Name, Dbl_Ctrl_Id, False, Img_Images_List_Parameter, Str_Images_List_Parameter_Key, Nothing, Nothing, "", "", True)
        ' A return of 1 resets the toolbar. A return of 2 leads to a prompt, with No as the
        ' default, asking whether to reactivate the record, and the toolbar resets only if
        ' reactivation succeeds. Any other value leaves the form as it is.
        If Idt_Return_Save = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf Idt_Return_Save = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & _
                                "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, _
                                MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate(New String() {istr_Table_Name}, Dbl_Ctrl_Id, "", "") Then
                    'Retorna os Botões para o situação padrão
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click 'Excluir
        ' The toolbar resets only when Exclude returns True. Non-numeric Id text is sent as 0.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click 'Sub routina de localizar
        ' One handler serves five buttons, so each button is recognised by a constant contained in
        ' its lowercased Name.
        Dim Str_Nome_Botao As String = sender.Name.ToString.ToLower
        If Str_Nome_Botao.Contains(CO_Btn_Manager_Search) Then
            ' The search button opens the dynamic search filtered by the owner criterion instead
            ' of navigating.
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf Str_Nome_Botao.Contains(CO_Btn_Manager_Next) Then
            ' Next and previous start from the current id. First and last pass 0 and rely on the
            ' navigation type.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf (Str_Nome_Botao.Contains(CO_Btn_Manager_Previous)) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf (Str_Nome_Botao.Contains(CO_Btn_Manager_First)) Then
            Localizar(0, CO_Navigate_First)
        ElseIf (Str_Nome_Botao.Contains(CO_Btn_Manager_Last)) Then
            Localizar(0, CO_Navigate_Last)
        End If
        Str_Nome_Botao = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click 'Imprimir Relátorio cadastro
        'tipo 1 = cadastro | 2 = Faturamento
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only numeric, positive ids are marked default. Because of the AndAlso, the
        ' text-to-number comparison runs only after IsNumeric has passed.
        If IsNumeric(Txt_Id.Text) AndAlso (Txt_Id.Text > 0) Then Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit for the current id, or for 0 when the
        ' text is not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        ' Example: GotFocus stores 5, the user types 7 and leaves the box. Since 7 differs from 5,
        ' Localizar(7) runs, while leaving with 5 unchanged does nothing. An empty box is set to
        ' "0", and negative or non-numeric text is left as typed.
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                'Tenta pesquisar o código para caso não seja o mesmo pesquisado anteriormente
                If (idbl_Ctrl_Ids <> CDbl(sender.text)) Then Localizar(sender.Text)
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Remembers the id shown when focus arrives, so LostFocus can tell whether it changed.
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the Id box clicks the search button directly and suppresses the key.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Selecting all text on entry lets typing replace the value; Sigla and Descricao share this
    ''' handler.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            ' Only Descricao is reformatted on leave, since Sigla is not in this handler's list.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
    Private Sub Cbx_Imagem_Key_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem
        If ibln_control_search Then
            ' While the flag is False the owner-drawn combo items are not painted through
            ' ComboBox_DrawItem.
            ComboBox_DrawItem(sender, e, Igl_Sinaleira)
        End If
    End Sub

    ''' <summary>
    ''' Called from Load, the navigation buttons and Txt_Id_LostFocus. The flag stays off during
    ''' Search so the fields being filled do not run their own focus handlers.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim Idt_Return As Integer = -1
        ibln_control_search = False
        Idt_Return = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        If Idt_Return > -1 Then
            ' A result of 1 stores the loaded id, so leaving Txt_Id does not repeat the search. A
            ' result of 0 resets an editable Id box to 0 and focuses it. Results below 0 also skip
            ' the toolbar update.
            If Idt_Return = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf Idt_Return = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' Runs after the toolbar rule so the Id box stays locked whenever an owner criterion is
        ' set.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ' Re-enables the handlers only after the fields, focus and toolbar have settled.
        ibln_control_search = True
    End Sub
End Class
