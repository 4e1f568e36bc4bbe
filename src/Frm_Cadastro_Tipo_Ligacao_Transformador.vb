' Edits rows of one database table through a Windows form whose table name is derived from the
' form's own Name, reading through a "vw_" view of that table when one exists. The constructor
' resolves the table and view names and takes optional caller parameters: a criterion owner, a
' starting Id and a method name on the owner. It then collects the field-bound controls that
' Localizar later passes to Search. Toolbar buttons call the shared Save, Exclude, search, print
' and default-record routines, and the keyboard handlers only click those buttons. The
' ibln_control_search flag is cleared while navigation or shortcuts run, so the text boxes' focus
' handlers do not start their own lookups or edits.
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Mod_See
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Rel

Imports ADODB

Partial Public Class Frm_Cadastro_Tipo_Ligacao_Transformador
    Private istr_Criterion_Owner As String = String.Empty  'Variável para armazenar um critério usado pela rotina quando criterio de pesquisa é "agregador a outra tabela"
    ''' <summary>
    ''' Holds the Id of the last record found or, once Txt_Id gets focus, the Id it showed then.
    ''' Txt_Id_LostFocus compares against it so that leaving the box unchanged does not repeat the
    ''' search, and a positive value at Load triggers the first lookup.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0 'Variável para auxiliar a localizar dá pesquisa de cadastro.
    ''' <summary>
    ''' Cleared by Localizar and by the key handlers while they click buttons, then restored
    ''' afterwards; the GotFocus and LostFocus handlers do nothing while it is False.
    ''' </summary>
    Private ibln_control_search As Boolean = True  'Variável para controlar quando o sistema irá permitir efeutuar ações em componentes que contenham eventos de focos.
    Private istr_Method_Exclude_Form_List As String = String.Empty  'Metodo para exluir da lista de forms externa
    Private istr_Table_Name As String = String.Empty 'Variável para armazenar o valor do nome da tabela do cadastro
    Private istr_View_Name As String = String.Empty    'Variável para armazenar o valor do nome da tabela do cadastro
    ''' <summary>
    ''' Filled once by Initialize_Controls and handed to Search on every lookup.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing  'Variável para equiapra a busca quando sai de um registro

#Region "Frm_Cadastro_Tipo_Ligacao_Transformador"
    ''' <summary>
    ''' Me.Name is only read after InitializeComponent, where the designer assigns it.
    ''' Initialize_Controls must come last because it needs the resolved view name. Without
    ''' Parameters_Forms the form works on the whole table with Txt_Id editable.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        '-----------------------------------------------------------------------------------------------------------------------------------------
        ' Alimenta variaveis para uso normal
        '-----------------------------------------------------------------------------------------------------------------------------------------
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' Backticks are stripped and re-added around the prefixed name, so a table name `abc`
        ' gives `vw_abc`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' With no such view the name is blanked, and every later use falls back to the table name.
        If Not Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If
        '-----------------------------------------------------------------------------------------------------------------------------------------
        ' Se houver parametros externos
        '-----------------------------------------------------------------------------------------------------------------------------------------
        If Not IsNothing(Parameters_Forms) Then
            'Formulario Cadastro VW'
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            'Parametro para o criterio_onwer da pesquisa'
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' The criterion owner and the callback name are kept even when Id is zero or negative.
            ' Only a positive Id stores the start record for Load and reconfigures the toolbar for
            ' the owner criterion.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        '-----------------------------------------------------------------------------------------------------------------------------------------
        ' Inicializa pesquisa de Controles
        '-----------------------------------------------------------------------------------------------------------------------------------------
        Initialize_Controls()

    End Sub
    Private Sub Initialize_Controls()

        ' Uses the unquoted view name when the view exists, otherwise the unquoted table name,
        ' matching the source that Localizar searches.
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

    End Sub
    ''' <summary>
    ''' Runs after the constructor, so the criterion owner and the start Id are already known here.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Ligacao_Transformador_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Not IsNothing(Owner) Then
            Me.Icon = Owner.Icon
            ' Centring only applies when the owner's name contains the list-form prefix; the form
            ' is then moved 30 pixels below the centred position.
            If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Clas_Main.Center_Form_By_Owner(Me, Owner)
                Me.Top += 30
            End If
        End If
        '-----------------------------------------------------------------------------------------------------------------------------------------
        ' Ctrl Botões da barra de opções
        '-----------------------------------------------------------------------------------------------------------------------------------------
        If istr_Criterion_Owner.Trim.Length = 0 Then

            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else

            Txt_Id.Enabled = False


        End If
        '------------------------------------------------------------------------------------------------------------------------------------------
        ' Executar programação caso exista parametros para este formulario
        '------------------------------------------------------------------------------------------------------------------------------------------
        If idbl_Ctrl_Ids > 0 Then
            ' A start Id from the caller is loaded with the CO_Navigate_Broad navigation type,
            ' instead of the plain lookup that Txt_Id uses.
            Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub

    ''' <summary>
    ''' Brings the owner back to the front and disposes the form once it has closed.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Ligacao_Transformador_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not IsNothing(Owner) Then
            Owner.BringToFront()
        End If
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Ligacao_Transformador_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not IsNothing(Owner) Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' Calls the named method on the owner by late binding, passing this form, so the
                ' caller can drop it from its own list. Nothing is called without an owner or a
                ' method name.
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, New Object() {Me})
            End If
        End If
    End Sub

#End Region

#Region "Controles de teclado do formuário"

    ''' <summary>
    ''' Ctrl plus an arrow key, with no Alt or Shift, steps first, previous, next or last, and
    ''' Ctrl+F3 opens the search. Each key is swallowed, and its button is clicked only when
    ''' enabled, so the navigation rules stay with the toolbar.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Ligacao_Transformador_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.Control = True Then
            If e.Alt = False AndAlso
            e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso
                        Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select

            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps Ctrl shortcuts and plain function keys to toolbar buttons, clicking each one only when
    ''' it is enabled and visible. The flag is cleared around the click, so focus moves caused by
    ''' the button do not run the text-box handlers.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Ligacao_Transformador_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    ' Ctrl+A is swallowed with no action.
                    e.SuppressKeyPress = True

                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso
                    Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso
                    Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso
                    Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And
                       Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso
                    Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso
                        Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                    End If
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso
                    Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If

                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Ctrl+F, like Escape below, closes the form when Fechar is enabled; when
                    ' Fechar is disabled it clicks Novo instead.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso
                           Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' These keys are listed without action and are not suppressed, so they reach the
                ' focused control.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        Else
            If e.Alt = False AndAlso
            e.Shift = False Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso
                    Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso
                        Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    Case Keys.F5
                        ' F5, F11 and F12 are swallowed with no action, while F4 and F9 below are
                        ' neither handled nor suppressed.
                        e.SuppressKeyPress = True

                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso
                        Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If

                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso
                        Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso
                            Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso
                        Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If

                    Case Keys.F11
                        e.SuppressKeyPress = True

                    Case Keys.F12
                        e.SuppressKeyPress = True

                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso
                        Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    Case Keys.Enter
                        ' The flag is set True before focus moves, so the field being left and the
                        ' next one run their focus handlers. Typing an Id and pressing Enter
                        ' therefore triggers the lookup in Txt_Id_LostFocus.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(ActiveControl, True, True, True, False)

                    Case Keys.F4
                    Case Keys.F9
                End Select
                ibln_control_search = True
            End If
        End If
    End Sub


#End Region

#Region "Botões da barra de opções"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The caption is read after the toolbar rule runs. If it no longer equals CO_Rule_New,
        ' focus goes to Txt_Sigla; otherwise it goes to Txt_Id.
        If sender.Text.ToString.ToLower.Replace("&", "") <> Clas_Objetos.CO_Rule_New Then
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        Else
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim lint_Return_Registro_Save As Integer = -1
        ' A non-numeric Id box counts as 0, so "" gives 0 and "12" gives 12.
        Dim ldbl_Id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        lint_Return_Registro_Save = Save(Me, istr_Table_Name, ldbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' Return codes other than 1 and 2 leave the toolbar as it is.
        If lint_Return_Registro_Save = 1 Then 'Rotina executa somente quando é um cadastro novo
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lint_Return_Registro_Save = 2 Then 'Cadastro está desativado
            ' The question defaults to No (Button2). The toolbar is reset only if the user
            ' confirms and the reactivation succeeds.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate(New String() {istr_Table_Name}, ldbl_Id, "", "") Then
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' The toolbar is reset only when Exclude returns True; a non-numeric Id is sent as 0.
        If Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    ''' <summary>
    ''' One handler serves five buttons and picks the action by checking the lowercase button name
    ''' against each constant in turn, so the first constant contained in the name wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As System.Object, e As System.EventArgs) Handles _
        Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
        Tsp_Barra_Opcoes_Tsb_Primeiro.Click, _
        Tsp_Barra_Opcoes_Tsb_Anterior.Click, _
        Tsp_Barra_Opcoes_Tsb_Proximo.Click, _
        Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim Str_Name_Button As String = sender.Name.ToString.ToLower
        If Str_Name_Button.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf Str_Name_Button.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Clas_Objetos.CO_Navigate_Next)
        ElseIf Str_Name_Button.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            ' A non-numeric Id defaults to 1 for Previous but to 0 for Next. First and Last pass 0
            ' and rely on the navigation type alone.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Clas_Objetos.CO_Navigate_Previous)
        ElseIf Str_Name_Button.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf Str_Name_Button.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        Str_Name_Button = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Marks the current record as default only when Txt_Id holds a number greater than zero;
        ' otherwise nothing happens.
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub


    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click

        ' Opens the configuration dialog modally, with this form as its owner and fixed empty
        ' arguments.
        Dim lfrm_Cnf_DDA_Dadps As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        lfrm_Cnf_DDA_Dadps.ShowDialog(Me)

    End Sub

#End Region

#Region "Funções diversas do formulário"

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Shows the audit trail for the current Id, or for 0 when the box is not numeric.
        Visualize_Audit(Me, istr_Table_Name, CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double))
    End Sub


    ''' <summary>
    ''' Example: Txt_Id shows 5 on focus, so idbl_Ctrl_Ids becomes 5. Typing 8 and leaving calls
    ''' Localizar(8), while leaving it at 5 does nothing. A blank box becomes "0", and zero,
    ''' negative or non-numeric text is left as typed.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' IIf returns Object, so the comparison with 0 is late-bound; non-numeric text becomes
            ' 0 and fails the test.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then
                    Localizar(Convert.ToDouble(sender.Text))
                End If

            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"

            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Records the Id shown on entry so that LostFocus can tell whether the user changed
            ' it.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 inside the Id box goes straight to the search button's click.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Sigla and Descricao select their whole text on entry, unless focus moved during navigation
    ''' or a shortcut.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only Descricao is re-cased on leaving, through Get_First_ToUpper; Txt_Sigla keeps its text
    ''' as typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

#End Region

#Region "Localizar"
    ''' <summary>
    ''' Função para localizar registro na base de dados
    ''' </summary>
    ''' <param name="Id">Identificador do registro</param>
    ''' <param name="Navigate_Type">Tipo de navegação para rotina</param>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim lint_Localizar As Integer = -1
        ' Cleared for the whole lookup so that controls filled by Search do not fire
        ' Txt_Id_LostFocus and start a nested search.
        ibln_control_search = False

        ' Searches the view when it exists, otherwise the table, passing the criterion owner and
        ' navigation type through.
        lint_Localizar = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of -1 skips all form updates; any other value resets the toolbar after its own
        ' handling.
        If lint_Localizar > -1 Then
            If lint_Localizar = 1 Then 'Localizado com sucesso
                ' A result of 1 means found: the loaded Id is remembered, so leaving Txt_Id
                ' unchanged does not search again.
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf lint_Localizar = 0 Then  ' Não foi localizado registro
                ' A result of 0 means not found: the Id box is reset to 0 and focused, but only
                ' when it is enabled.
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Txt_Id stays disabled in criterion-owner mode, whatever the lookup result.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ' Restored last, once the form shows the result.
        ibln_control_search = True

    End Sub
#End Region


End Class
