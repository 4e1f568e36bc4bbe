' Runs a form for creating, editing, deleting, browsing and printing rows of one table, using text
' boxes for the Id, Sigla and Descricao fields and a toolbar whose buttons are also reachable by
' shortcut keys. The constructor derives the table name from the form name and uses a "vw_" view
' for reads when that view exists. It takes optional Call_Forms parameters: an owner criterion
' that filters lookups and locks the Id box, a starting Id that Load fetches, and a method name on
' the Owner that FormClosing calls. Every record load goes through Localizar, which calls Search
' with the control array built in the constructor. The ibln_control_search flag is switched off
' while keys and lookups move focus, so the Id box focus handlers stay idle during those moves.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

Partial Public Class Frm_Cadastro_Tipo_Bypass

#Region "Declarations"

#Region "Criterion Owner"

    ''' <summary>
    ''' An empty value means no outside filter. Any other value is passed to Search and
    ''' Search_Table_Dinamic as the criterion, and it disables Txt_Id both in Load and after every
    ''' Localizar.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty 'Variável que recebe a valor passado pela ficha que quer as informações deste cadastro.

#End Region

#Region "Controls"

    ''' <summary>
    ''' Baseline Id that Txt_Id_LostFocus compares against, so an unchanged Id is not searched
    ''' again. Example: Txt_Id gets focus showing 5, and 5 is stored. Leaving it at 5 does nothing,
    ''' while typing 8 calls Localizar(8).
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0 'Variável criada para guardar e controlar as pesquisas sobre os tipos de Bypass.

#End Region

#Region "Conditionals"

    ''' <summary>
    ''' The key handlers and Localizar set this to False, so focus changes they cause through
    ''' PerformClick, Focus or Search skip the lookup, SelectAll and capitalizing done in the focus
    ''' handlers. It is set back to True when they finish.
    ''' </summary>
    Private ibln_control_search As Boolean = True 'Variável criada para realizar o controle das pesquisas no momento de tabulação ou FocusOut com intuito de evitar repetições de pesquisas das mesmas informações.

#End Region

#Region "Methods"

    ''' <summary>
    ''' Name of a method on Owner that FormClosing calls through CallByName, passing this form. An
    ''' empty value means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

#End Region

#Region "Tables"

    Private istr_Table_Name As String = String.Empty 'Variável para guardar as nomeações das tabelas relativas a este cadastro no caso dos triggers.
    Private istr_View_Name As String = String.Empty 'Variável para guardar as nomeações das views relativas a este cadastro no caso dos triggers.

#End Region

#Region "Controles"

    ''' <summary>
    ''' Built once by Initialize_Controls in the constructor and passed to Search on every Localizar
    ''' call, so it must be filled before the first lookup.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#End Region

#End Region

#Region "Constructors"

    ''' <summary>
    ''' Parameters_Forms is optional. With Nothing, the form opens standalone: no criterion, no
    ''' starting record and no close callback.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        'Carrega as informações referentes ao initílizador de componentes.
        InitializeComponent()

        'Indicação do nome desta tabela
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"

        'Indicação do nome da view desta tabela
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' With a normalized name t, the table becomes "`t`" and the view becomes "`vw_t`". If
        ' Valid_Table_Exists does not confirm the view, the view name is blanked, and
        ' Initialize_Controls and Localizar then fall back to the table.
        If Not Valid_Table_Exists(istr_View_Name, "") = True Then istr_View_Name = String.Empty

        'Mediante a verificação de que se existe algora algum parametro passado de uma ficha de pesquisa.
        If Not IsNothing(Parameters_Forms) = True Then

            'Passado para variável de exclusão do registro na lista de cadastro.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            'Passagem das informações necessárias para proceder as validações das consultas dentro desta ficha caso esteja vindo previamente de outra ficha.
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive Id triggers preloading. The constructor only stores it and adjusts
            ' the toolbar for the criterion, and the actual Localizar runs later in Load.
            If Parameters_Forms.Id > 0 Then

                ' Configuração inícial da barra de tarefas que mediante a passagem de critérios de filtro, desativa-se o botão de excluir .
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)


            End If

        End If

        ' Inicializa o carregamento dos componentes de tela.
        ' Executado na própria thread da tela.
        ' Initialize_Controls runs here on the UI thread, so ICtrl_Fields_Control_Search is filled
        ' before Load, and Localizar passes that array to Search.
        Initialize_Controls()

    End Sub

#End Region

#Region "Functions Form"

#Region "Initialize_Controls"

    Private Sub Initialize_Controls()

        ' The source name passed to Get_Fields_Control has its backticks stripped. It is the view
        ' when one was kept, otherwise the table.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

    End Sub

#End Region

#End Region

#Region "Eventos Form"

#Region "Form_Load"

    ''' <summary>
    ''' Load copies the Owner's icon and, for list-type owners, centres the form on the Owner. It
    ''' then either resets the toolbar or locks the Id box, and finally loads the preset record if
    ''' the constructor stored one.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Bypass_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Caso o formulário imediato não seja nula, então ela será usada como base para copiar o ícone e também o arredondamento da tela.
        If Not Owner Is Nothing Then

            ' Passagem do ícone para a tela secundária.
            Icon = Owner.Icon

            ' Implementação da regra para que seja feito o centralizamento da tela, caso a tela tenha sido invocada dentro de uma ficha.
            If Owner.Name.Contains(CO_Form_List_Prefix) = True Then

                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)

                ' Moves the centred form 30 pixels further down from the position
                ' Center_Form_By_Owner set.
                Top = Top + 30

            End If

        End If

        ' With no criterion, the toolbar gets its default state, keyed by the Excluir button text.
        ' With a criterion the toolbar was already set in the constructor, so only the Id box is
        ' locked here.
        If istr_Criterion_Owner.Trim.Length = 0 Then

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        Else

            'Desabilita-se a digitação do código deste campo quando existir alguma informação de critério proveniente de fora desta ficha.
            Txt_Id.Enabled = False

        End If

        ' Caso já não esteja jogado o valor de controle principal para a pesquisa do mesmo dentro desta ficha.
        If idbl_Ctrl_Ids > 0 Then

            ' Mediante o carregamento das informações já existentes anteriormente.
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)

        End If

    End Sub

#End Region

#Region "Form_Closed"

    ''' <summary>
    ''' Brings the Owner forward once this form has closed, then disposes this form.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Bypass_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If Not Owner Is Nothing Then

            Owner.BringToFront()

        End If

        'Realiza-se o descarregamento do formulário da memória.
        Me.Dispose()

    End Sub

#End Region

#Region "Form_Closing"

    ''' <summary>
    ''' This runs in FormClosing, before FormClosed disposes the form, so the Owner's method still
    ''' receives a live form instance.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Bypass_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Realiza o retorno da tratativa de envio dos registros para serem realizadas a exclusão das informações
        If Not Owner Is Nothing Then

            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then

                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)

            End If

        End If

    End Sub

#End Region

#Region "Form_KeyUp"

    ''' <summary>
    ''' Handles navigation only for Ctrl without Alt or Shift. Ctrl+Up, Left, Right and Down click
    ''' First, Previous, Next and Last, and Ctrl+F3 clicks Localizar. Each key is suppressed, and a
    ''' button is clicked only if it is enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Bypass_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If e.Control = True AndAlso e.Alt = False AndAlso e.Shift = False Then

            Select Case e.KeyCode

                Case Keys.Up

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then

                        Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                    End If

                Case Keys.Left

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then

                        Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()

                    End If

                Case Keys.Right

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then

                        Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                    End If

                Case Keys.Down

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then

                        Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                    End If

                Case Keys.F3

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then

                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    End If

            End Select

        End If

    End Sub

#End Region

#Region "Form_KeyDown"

    Private Sub Frm_Cadastro_Tipo_Bypass_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.Control = True Then

            ibln_control_search = False

            Select Case e.KeyCode

                Case Keys.A

                    e.SuppressKeyPress = True

                Case Keys.N

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then

                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    End If

                Case Keys.S

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then

                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    End If

                Case Keys.E

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then

                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    End If

                Case Keys.L

                    e.SuppressKeyPress = True

                    ' Uses And rather than AndAlso, so both properties are read; with two Boolean
                    ' operands the outcome is the same.
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then

                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    End If

                Case Keys.I

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then

                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    End If

                Case Keys.B

                    e.SuppressKeyPress = True

                Case Keys.P

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then

                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    End If

                Case Keys.F

                    e.SuppressKeyPress = True

                    ' When Fechar is disabled, Ctrl+F does not close the form and instead clicks
                    ' Novo, if Novo is enabled and visible. Otherwise it closes through the Fechar
                    ' button.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then

                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then

                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        End If

                    Else

                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    End If

                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select

            ibln_control_search = True

        ElseIf e.Alt = False AndAlso e.Shift = False Then

            ibln_control_search = False

            Select Case e.KeyCode

                Case Keys.F2

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then

                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    End If

                Case Keys.F3

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then

                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    End If

                Case Keys.F4

                Case Keys.F5

                    e.SuppressKeyPress = True

                Case Keys.F6

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then

                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    End If

                Case Keys.F7

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then

                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    End If

                Case Keys.F8

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then

                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    End If

                Case Keys.F9

                Case Keys.F10

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then

                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    End If

                Case Keys.F11

                    e.SuppressKeyPress = True

                Case Keys.F12

                    e.SuppressKeyPress = True

                Case Keys.Escape

                    e.SuppressKeyPress = True

                    ' Escape follows the same rule as Ctrl+F: it clicks Fechar when that button is
                    ' enabled, and otherwise falls back to Novo.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then

                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then

                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        End If

                    Else

                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    End If

                Case Keys.Enter

                    ' Unlike the other keys, Enter turns the flag back on before moving focus.
                    ' This lets leaving Txt_Id with Enter run the LostFocus lookup, and lets the
                    ' next field's GotFocus select its text.
                    ibln_control_search = True

                    e.SuppressKeyPress = True

                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

            End Select

            ibln_control_search = True

        End If

    End Sub

#End Region

#Region "Tsp_Barra_Opcoes_Btn_Fechar_Click"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

#End Region

#Region "Tsp_Barra_Opcoes_Btn_Novo_Click"

    ''' <summary>
    ''' The toolbar is first reset with the Novo text. The button's text is then read again and
    ''' normalized to lower case without "&amp;" accelerators; "&amp;Abc" would give "abc". Focus
    ''' goes to Txt_Sigla when the text differs from CO_Rule_New, and to Txt_Id when it matches.
    ''' Neither box receives focus if it is disabled.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then

            If Txt_Sigla.Enabled = True Then

                Txt_Sigla.Focus()
            End If

        Else

            If Txt_Id.Enabled = True Then

                Txt_Id.Focus()
            End If

        End If


    End Sub

#End Region

#Region "Tsp_Barra_Opcoes_Btn_Salvar_Click"

    ''' <summary>
    ''' A Save result of 1 resets the toolbar. A result of 2 means the record is disabled, as the
    ''' prompt states, and asks about reactivation with No as the default button. Any other result
    ''' leaves the form as it is.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim int_Insert_Update As Integer = -1

        Dim dbl_Ids As Double
        ' A non-numeric or empty Id box gives 0. Text such as "12" is converted implicitly to 12.
        dbl_Ids = IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)

        int_Insert_Update = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, dbl_Ids, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If int_Insert_Update = 1 Then

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)


        ElseIf int_Insert_Update = 2 Then

            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then

                ' The toolbar is reset only when Save_Reactivate reports success for the same
                ' table and Id.
                If Save_Reactivate(New String() {istr_Table_Name}, dbl_Ids, "", "") = True Then

                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                End If

            End If

        End If

    End Sub

#End Region

#Region "Tsp_Barra_Opcoes_Tsb_Excluir_Click"

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' A non-numeric Id is sent as 0, and the toolbar is reset only when Exclude returns True.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), "", "", True) = True Then

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        End If

    End Sub

#End Region

#Region "Tsp_Barra_Opcoes_Btn_Localizar_Click"

    ''' <summary>
    ''' Five buttons share this handler, which picks an action by testing the lower-case button name
    ''' against each constant in turn; the first match wins. Next falls back to Id 0 and Previous to
    ''' Id 1 when the box is not numeric. First and Last pass 0 and rely only on the navigation
    ''' type.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim strl_nome As String = sender.Name.ToString.ToLower


        If strl_nome.Contains(CO_Btn_Manager_Search) = True Then

            ' Opens the dynamic search over the table, limited by the owner criterion when one is
            ' set.
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf strl_nome.Contains(CO_Btn_Manager_Next) = True Then

            Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), CO_Navigate_Next)

        ElseIf strl_nome.Contains(CO_Btn_Manager_Previous) = True Then

            Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1), CO_Navigate_Previous)

        ElseIf strl_nome.Contains(CO_Btn_Manager_First) = True Then

            Localizar(0, CO_Navigate_First)

        ElseIf strl_nome.Contains(CO_Btn_Manager_Last) = True Then

            Localizar(0, CO_Navigate_Last)

        End If

        strl_nome = Nothing

    End Sub

#End Region

#Region "Tsp_Barra_Opcoes_Tsb_Imprimir_Click"

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        ' Prints from the table name, with a fixed argument of 1.
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

#End Region

#Region "Tsp_Barra_Opcoes_Tsb_Padrao_Click"

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        If IsNumeric(Txt_Id.Text) = True Then

            ' Text is compared with 0 by implicit conversion. The IsNumeric check above keeps that
            ' conversion from failing, and only positive Ids are marked as default.
            If Txt_Id.Text > 0 Then

                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")

            End If

        End If

    End Sub

#End Region

#Region "Sts_Barra_Situacao_DoubleClick"

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Double-clicking the status strip shows the audit for the current Id, or for 0 when the
        ' box is not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), "")

    End Sub

#End Region

#Region "Txt_Id_LostFocus"

    Private Sub Txt_Id_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.LostFocus

        ' Runs only during user-driven focus changes. A positive Id that differs from the baseline
        ' triggers Localizar. An empty box is filled with "0", and other values that are not
        ' positive are left as typed with no search.
        If ibln_control_search = True Then

            If IIf(IsNumeric(sender.Text) = True, sender.Text, 0) > 0 Then

                If idbl_Ctrl_Ids <> CDbl(sender.text) Then

                    Localizar(sender.Text, "")

                End If

            Else

                If sender.Text.ToString.Trim.Length = 0 Then

                    sender.Text = "0"

                End If

            End If

        End If

    End Sub

#End Region

#Region "Txt_Id_GotFocus"

    Private Sub Txt_Id_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search = True Then

            ' Selects all the text and records the current Id as the baseline that LostFocus
            ' compares against. Non-numeric text is stored as 0.
            sender.SelectAll()

            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text) = True, sender.Text, 0)

        End If

    End Sub

#End Region

#Region "Txt_Id_KeyPress"

    Private Sub Txt_Id_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress

        ' Every character typed into the Id box is sent to Integer_Only along with NullChar.
        Integer_Only(e.KeyChar, ControlChars.NullChar)

    End Sub

#End Region

#Region "Txt_Id_KeyDown"

    Private Sub Txt_Id_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown

        If e.KeyCode = Keys.F3 Then

            e.SuppressKeyPress = True

            ' F3 pressed inside the Id box clicks Localizar directly, without the Enabled and
            ' Visible checks that the form-level handlers use.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

        End If

    End Sub

#End Region

#Region "Other_Fields_GotFocus"

    Private Sub Other_Fields_GotFocus(sender As System.Object, e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus

        If ibln_control_search = True Then

            ' Selects all the text in Sigla or Descricao, but only when focus arrived through user
            ' navigation.
            sender.SelectAll()

        End If

    End Sub

#End Region

#Region "Other_Fields_LostFocus"

    Private Sub Other_Fields_LostFocus(sender As System.Object, e As System.EventArgs) Handles Txt_Descricao.LostFocus

        If ibln_control_search = True Then

            ' Only Descricao is wired to this handler. On leaving it, its text is replaced with
            ' the result of Get_First_ToUpper.
            sender.Text = Get_First_ToUpper(sender.Text.ToString(), False)

        End If

    End Sub

#End Region

#End Region

#Region "Publics"

#Region "Localizar"

    ''' <summary>
    ''' This sub is public, so code outside the form can also load a record. The flag stays False
    ''' for the whole call, so when Search fills fields or Txt_Id.Focus runs, the focus handlers
    ''' neither search again nor reset the baseline. Reads go to the view when one exists.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional Navigate_Type As String = "")

        Dim int_result As Integer = -1

        ibln_control_search = False

        int_result = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of -1 leaves the toolbar and the baseline unchanged. Any value of 0 or more
        ' resets the toolbar in its Localizar state.
        If int_result > -1 Then

            If int_result = 1 Then

                ' A result of 1 adopts the Id now shown in Txt_Id as the new baseline, so a later
                ' LostFocus on that same Id does not search again.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)

            ElseIf int_result = 0 Then

                ' A result of 0 clears the Id box to 0 and focuses it, but only if the box is
                ' enabled; with a criterion set the box stays as Search left it.
                If Txt_Id.Enabled = True Then

                    Txt_Id.Text = 0

                    Txt_Id.Focus()

                End If

            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Locks the Id box again after every lookup when a criterion is set, whatever state Search
        ' or the toolbar reset left it in.
        If istr_Criterion_Owner.Trim.Length > 0 Then

            Txt_Id.Enabled = False

        End If

        ibln_control_search = True

    End Sub

#End Region

#End Region


End Class
