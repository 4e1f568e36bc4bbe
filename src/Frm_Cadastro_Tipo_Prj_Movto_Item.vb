' Maintains single records of one database table whose name is derived from the form's own name,
' through a toolbar for new, save, delete, search, step-through navigation, print and marking a
' default record. The constructor resolves the quoted table name, switches reads to a "vw_" view
' when one exists, takes optional launch parameters and collects the field layout used by
' searches, and Load then fetches the record for any Id passed in. Keyboard handlers map Ctrl
' combinations and function keys onto toolbar buttons, clicking a button only while it is enabled
' and, in most cases, visible. The flag ibln_control_search is cleared while keys are handled and
' while Localizar runs, so that focus changes made there do not start nested lookups, text
' selection or reformatting. idbl_Ctrl_Ids holds the last loaded Id, so leaving the code box
' searches only when the Id has changed.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Rel.mod_Impressao

Partial Public Class Frm_Cadastro_Tipo_Prj_Movto_Item
    ''' <summary>
    ''' When non-empty, the code box is disabled and this value is passed to every Search and
    ''' Search_Table_Dinamic call along with the Id.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the positive Id passed at launch, which Load looks up, and afterwards the Id last
    ''' loaded or the value the code box held when it got focus.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True by default, and false while a key is being handled or a lookup runs, so that the focus
    ''' handlers stay inactive during that work.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, called late-bound with this form as its only argument
    ''' when the form is closing.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks and used for save, delete, print, default and audit calls.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Stays empty when no matching view exists, so later code falls back to the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Field layout that Initialize_Controls fills and that Localizar hands to Search.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Control() = Nothing

    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)
        ' Chamada necessária pelo designer.
        InitializeComponent()

        ' Adiciona qualquer instrução de inicialização após a chamada InitializeComponent().
        istr_Table_Name = "`" & Normalize_Table_Name(Name.ToString) & "`"
        ' The view name strips the backticks from the table name and rewraps it with a vw_ prefix,
        ' so table `abc` gives view `vw_abc`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' Clearing the name makes Initialize_Controls and Localizar, which both test for an empty
        ' trimmed view name, read from the table instead.
        If Valid_Table_Exists(istr_View_Name) = False Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then
            ' Missing values become empty strings, so the later .Trim calls on these fields cannot
            ' fail on Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            'Saber se foi passado parâmetro de id
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The field layout is read on the UI thread before Load, so a lookup by Id finds it filled.
        Initialize_Controls()
    End Sub

    ''' <summary>
    ''' Reads the layout from the view when it exists and from the table otherwise, with the
    ''' backticks removed in both cases.
    ''' </summary>
    Private Sub Initialize_Controls()
        'Campos que serão utilizados no processo de pesquisa, o layout. 
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")))
    End Sub

    Private Sub Frm_Cadastro_Tipo_Prj_Movto_Item_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon

            ' Only owners whose name contains the list prefix get this form centred over them,
            ' then moved 30 pixels lower.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If
        End If

        'Validando as regras de Negócio do Formulário.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            'Desabilitando o campo de código e a pesquisa será feito a partir de outro campo.
            Txt_Id.Enabled = False
        End If

        ' Runs after the toolbar has its default state, so the button state set inside Localizar
        ' is the last one applied.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids)
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Prj_Movto_Item_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Owner Is Nothing Then
            Owner.BringToFront()
        End If

        ' Releases the form's resources once it has closed.
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Prj_Movto_Item_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' The call is late-bound, so the method is looked up by name only at run time and
                ' must accept this form as its single argument.
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl with an arrow key steps through records (Up first, Left previous, Right next, Down
    ''' last) and Ctrl+F3 searches; any combination that also holds Alt or Shift is ignored.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Prj_Movto_Item_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If (Not e.Alt AndAlso Not e.Shift) Then
                Select Case e.KeyCode
                    Case Keys.Up
                        ' Control + seta para cima
                        'Tsp_Barra_Opcoes_Tsb_Primeiro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case Keys.Left
                        ' Control + seta para esquerda
                        'Tsp_Barra_Opcoes_Tsb_Anterior
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case Keys.Right
                        ' Control + seta para  direita
                        e.SuppressKeyPress = True
                        'Tsp_Barra_Opcoes_Tsb_Proximo
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case Keys.Down
                        ' Control + seta para  baixo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case Keys.F3
                        ' Localizar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ctrl combinations are handled whatever Alt or Shift is doing, while plain keys are handled
    ''' only without Alt and Shift; the flag is cleared in both branches and set again at the end.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Prj_Movto_Item_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A is swallowed without further action.
                Case Keys.A
                    ' Selecionar tudo
                    e.SuppressKeyPress = True
                Case Keys.N
                    'Novo Registro
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    ' Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled And Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    'Excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled And Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    'Localizar -> Control + L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    'Imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled And Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                ' Ctrl+B is swallowed without clicking anything.
                Case Keys.B
                    'Bdgd -> Control + B
                    e.SuppressKeyPress = True
                Case Keys.P
                    'Padrao -> Control + P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled And Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F
                    'Fechar -> Control + F
                    e.SuppressKeyPress = True
                    ' When Close is disabled, Ctrl+F clicks New (if it is enabled and visible);
                    ' otherwise it closes the form.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys match but do nothing, and they are not suppressed, so they still
                ' reach the focused control.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select

            ibln_control_search = True
        Else
            If (Not e.Alt AndAlso Not e.Shift) Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        ' Novo Registro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3
                        ' Localizar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    ' F4 and F9 take no action and pass through, while F5, F11 and F12 are only
                    ' suppressed.
                    Case Keys.F4
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        ' Salvar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled And Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7
                        ' Imprimir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled And Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8
                        ' Excluir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled And Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F9
                    Case Keys.F10
                        ' Padrão
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled And Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True

                        ' Escape behaves like Ctrl+F: New when Close is disabled, otherwise the
                        ' form closes.
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            'Configuração quando a tecla passada é a tecla esc, forçando o usuário a utilizar o fechar.
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' Tecla ENTER passa para o próximo campo.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        ' Moves forward through tab stops, including nested controls, and stops at
                        ' the last control instead of wrapping round.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                End Select

                ibln_control_search = True
            End If
        End If

    End Sub

#Region " Barra de Opções (Menu Principal) "

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The button text is read after the rule call, so the branch sees whatever label the rule
        ' left on the button: any label other than CO_Rule_New sends focus to Sigla, and
        ' CO_Rule_New sends it to the code box.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)

        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        Else
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim int_Id_Return As Integer = -1
        ' A non-numeric code becomes 0 and is passed to Save as the master Id.
        Dim dbl_Master_Id As Double = CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double)

        int_Id_Return = Save(Me, istr_Table_Name, dbl_Master_Id)

        ' A result of 1 resets the toolbar, while 2 asks whether to reactivate a disabled record,
        ' with No as the default answer; any other result changes nothing.
        If int_Id_Return = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        ElseIf int_Id_Return = 2 Then 'Verificar se está desativado.
            If MessageBox.Show("Este registro está desativado." + vbNewLine + "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                If Save_Reactivate(New String() {istr_Table_Name}, dbl_Master_Id) = True Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is updated only when Exclude reports success.
        If Exclude(Me, istr_Table_Name, CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double)) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves five buttons and picks the action from the lower-cased button name, so
    ''' the first constant the name contains wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click
        Dim str_Btn_Name As String = sender.Name.ToString.ToLower

        If str_Btn_Name.Contains(CO_Btn_Manager_Search) Then
            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf str_Btn_Name.Contains(CO_Btn_Manager_Next) Then
            ' A non-numeric code falls back to 0 for Next and to 1 for Previous; the text is
            ' converted implicitly to the Double parameter.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf str_Btn_Name.Contains(CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf str_Btn_Name.Contains(CO_Btn_Manager_First) Then
            ' First and Last pass 0, and the direction comes only from the navigation type.
            Localizar(0, CO_Navigate_First)
        ElseIf str_Btn_Name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If

        str_Btn_Name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' A default is set only for a numeric Id above zero, so an empty code or 0 does nothing.
        If IsNumeric(Txt_Id.Text) Then
            If CType(Txt_Id.Text, Double) > 0 Then
                Call Set_Default_Registry(istr_Table_Name, CType(Txt_Id.Text, Double))
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As System.Object, e As System.EventArgs)
        Dim ofrm As Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados

        ofrm = New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados()
        ' Shows the dialog modally, owned by this form.
        ofrm.ShowDialog(Me)
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit trail for the current Id, or for 0 when
        ' the code is not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub

#End Region

#Region " Código "

    Private Sub Txt_Id_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.LostFocus
        ' For example, if the box held 5 on focus and 7 is typed, leaving it calls Localizar(7);
        ' leaving it with 5 unchanged does nothing.
        If ibln_control_search Then 'Validar para saber se deve haver a pesquisa a partir desta localização.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> sender.text Then
                    Localizar(sender.Text)
                End If
            Else
                ' An empty box is reset to "0", while non-numeric text or zero is left as it is.
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Snapshots the Id on entry so LostFocus can tell whether it changed; a non-numeric
            ' value is stored as 0.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the code box opens the search directly.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

#End Region

#Region " Outros Campos "

    Private Sub Other_Fields_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        ' Selection happens only on real user focus changes, not when Localizar moves focus while
        ' the flag is cleared.
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Descricao.LostFocus
        'identifica qual campo originou a chamada
        If ibln_control_search Then
            ' Only Descricao is recased on leaving, through Get_First_ToUpper, and never while a
            ' lookup is filling the fields.
            sender.Text = Get_First_ToUpper(sender.Text.ToString)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' The flag is cleared for the whole call so that any focus changes during the search cannot
    ''' re-enter Txt_Id_LostFocus and start a nested lookup. A result of -1 skips all follow-up; 1
    ''' stores the loaded Id; 0 resets an enabled code box to 0 and focuses it; any result of 0 or
    ''' more then applies the toolbar rule.
    ''' </summary>
    Public Overloads Sub Localizar(Id As Double, Optional Navigate_Type As String = "")
        Dim lng_Rerun As Integer = -1

        ibln_control_search = False

        lng_Rerun = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type)

        If lng_Rerun > -1 Then
            If lng_Rerun = 1 Then 'localizado
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf lng_Rerun = 0 Then 'não encontrado
                If Txt_Id.Enabled Then
                    ' The integer 0 is converted implicitly to the text "0".
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If

        ' With a criterion owner the code box is disabled again after every lookup, whatever state
        ' the calls above left it in.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True
    End Sub
End Class
