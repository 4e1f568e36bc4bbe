' Drives a Windows Forms registration screen for one database table, with a first, previous, next
' and last browser over its records. The constructor works out the table name, and a "vw_" view
' name when that view exists, and caches the form's editable controls. Load, the toolbar buttons,
' the keyboard shortcuts and the Txt_Id focus events then all meet in Localizar, which fills the
' form through Search. The ibln_control_search flag is shared state: while it is False the focus
' handlers do nothing. An owner criterion passed in at construction locks Txt_Id, and closing the
' form can call back a method on its owner.
Imports System.Threading
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Messages
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Rel.mod_Impressao

Partial Public Class Frm_Cadastro_Tipo_Subestacao
    ''' <summary>
    ''' Empty means the form was opened without an owner criterion; a non-empty value locks Txt_Id
    ''' and is passed to every Search.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded or last seen in Txt_Id; Txt_Id_LostFocus compares against it to
    ''' avoid reloading the same record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' While False, the Txt_Id and text-field focus handlers exit at once, so focus moves caused by
    ''' a shortcut or by Search itself do not start a second lookup or rewrite text.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that FormClosing invokes with this form as argument;
    ''' empty disables the callback.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Both names keep their backtick quoting; the view name is cleared to empty when the view does
    ''' not exist, and that empty value is what selects the table instead.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty

    'Vetores Dinâmicos
    Dim ICtrl_Fields_Control_Search() As Control = Nothing


    ''' <summary>
    ''' Rotina Especial Construtora para inicializar o Formulário
    ''' </summary>
    ''' <param name="Parameters_Forms">Parâmetros Construtor do Form</param>
    ''' <remarks></remarks>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        ' Must run first, because the toolbar and the form's controls are used further down in the
        ' constructor.
        Call InitializeComponent()

        'Estabelecendo nomes de Tabela e View Referente ao Form
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The view name is the table name with its backticks stripped, prefixed with "vw_" and
        ' re-quoted, so a table `t` gives the view `vw_t`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' Se não existe a View, então zerar as variável
        If Not Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        ' IIf evaluates both branches, which is harmless here only because Parameters_Forms is
        ' already known not to be Nothing.
        If Not IsNothing(Parameters_Forms) Then
            ' Se não vier nada, setar conteúdo não nulo, para evitar erro no After_Detect
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' A positive Id makes the form open directly on that record: it is stored here and
            ' loaded by Localizar in the Load event.
            If Parameters_Forms.Id > 0 Then
                'Definindo um novo código para o formulário
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Call Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Buscar controles no thread da interface, antes do Load usar o vetor
        Call Initialize_Controls()
    End Sub

    ''' <summary>
    ''' Prefers the view's columns over the table's, with backticks removed, so the cached controls
    ''' match the source that Localizar later searches.
    ''' </summary>
    Private Sub Initialize_Controls()
        'Buscar Controles Editáveis do Form, para controle futuro
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    ''' <summary>
    ''' Runs after the constructor, so the criterion, the id and the cached control array are
    ''' already set.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Subestacao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not Owner Is Nothing Then
            'Atribuindo o mesmo ícone do form pai
            Me.Icon = Owner.Icon

            'Verificar se o form pai é uma Form List
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Call Center_Form_By_Owner(Me, Owner)
                ' After centring over a list form, the window is shifted 30 pixels down so it does
                ' not sit exactly on top of its parent.
                Me.Top = Me.Top + 30
            End If
        End If

        'Validar a forma de inicialização
        If istr_Criterion_Owner.Trim.Length = 0 Then
            'Reestruturar rotina de dados default para habilitação de botões
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            'Bloquear controles que não tem permissão de escrita
            Txt_Id.Enabled = False
        End If

        'Localizar único resultado
        If idbl_Ctrl_Ids > 0 Then
            ' CO_Navigate_Broad is used only for this initial load by id.
            Call Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub

    ''' <summary>
    ''' Dispose is called explicitly, so a closed instance cannot be shown again; the owner is
    ''' raised first so it regains the foreground.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Subestacao_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Owner Is Nothing Then
            Owner.BringToFront()
        End If

        'Destruindo totalmente o Form
        Call Me.Dispose()
    End Sub

    ''' <summary>
    ''' CallByName is late-bound: the owner is looked up at run time for a method with the stored
    ''' name, and this form is passed to it.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Subestacao_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                Call CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only Ctrl combinations without Alt or Shift get through, so the arrow keys navigate as
    ''' Ctrl+Up for first, Ctrl+Left for previous, Ctrl+Right for next and Ctrl+Down for last, and
    ''' F3 here means Ctrl+F3.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Subestacao_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If Not e.Control Then Exit Sub 'Controle Pressionado 

        If e.Alt Then Exit Sub 'Alt Não Pressionado
        If e.Shift Then Exit Sub 'Shift Não Pressionado

        Select Case e.KeyCode
            Case Keys.Up 'primeiro
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then
                    Call Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                End If

            Case Keys.Left 'anterior
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then
                    Call Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                End If

            Case Keys.Right 'proximo
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then
                    Call Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                End If

            Case Keys.Down 'ultimo
                e.SuppressKeyPress = True
                If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then
                    Call Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                End If

            Case Keys.F3 ' Localizar
                e.SuppressKeyPress = True
                ' Unlike the arrow cases, Localizar also requires the button to be visible,
                ' because that button can be hidden while still enabled.
                If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                    'Localizar Registros
                    Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Both branches switch the focus guard off while a shortcut runs and back on afterwards, so
    ''' focus moving into or out of Txt_Id during a button click does not trigger Localizar.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Subestacao_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.Control Then 'FUNCTIONAL KEYS
            ' Keys A, B and C through O are swallowed without any action, so the focused control
            ' never sees those Ctrl combinations.
            ibln_control_search = False

            Select Case e.KeyCode
                Case Keys.A 'Selecionar tudo no campo
                    e.SuppressKeyPress = True

                Case Keys.N 'Novo Registro
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Call Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                Case Keys.E 'Excluir Registro
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Call Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                Case Keys.L 'Localizar Registro
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.I 'Imprimir Registro
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Call Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                Case Keys.B 'Atualizar Conteúdo do Form
                    e.SuppressKeyPress = True

                Case Keys.P 'Itens Padrão
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Call Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If

                Case Keys.F 'Fechar ou Novo
                    e.SuppressKeyPress = True
                    ' Ctrl+F, like Escape below, closes the form when the close button is enabled
                    ' and otherwise acts as New.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Call Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                Case Keys.C 'Tela de Calculadora

                Case Keys.D 'Descartar

                Case Keys.G 'Verificar Integridade

                Case Keys.H 'Histórico

                Case Keys.M 'Movimentações

                Case Keys.O 'Url

            End Select

            ibln_control_search = True
        Else
            ' Alt and Shift combinations are ignored entirely and keep their normal handling.
            If e.Alt Then Exit Sub
            If e.Shift Then Exit Sub

            ibln_control_search = False

            Select Case e.KeyCode
                Case Keys.F2
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case Keys.F3 ' Localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.F5 ' Executar
                    e.SuppressKeyPress = True

                Case Keys.F6 ' Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Call Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                Case Keys.F7 ' Imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Call Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                Case Keys.F8 ' Excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Call Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                Case Keys.F10 ' Padrão
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Call Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F11 ' F11
                    e.SuppressKeyPress = True

                Case Keys.F12
                    e.SuppressKeyPress = True

                Case Keys.Escape ' Fechar/Novo
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Call Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                Case Keys.Enter ' Derruba para o próximo campo
                    ' The guard is re-enabled before moving focus so that leaving Txt_Id with
                    ' Enter does run the lookup in Txt_Id_LostFocus.
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    Call Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                Case Keys.F4

                Case Keys.F9

            End Select

            ibln_control_search = True
        End If
    End Sub

#Region "Rotinas de Barra de Ferramentas"


    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The caption is lower-cased and stripped of its &amp; accelerator before comparison; on a
    ''' match with CO_Rule_New focus goes to Txt_Id, otherwise to Txt_Sigla, and in both cases only
    ''' if that box is enabled.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'Instanciando um novo Form
        Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        'Este objeto funciona como um call onde se clicou?
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            'Focar de acordo com a opção disponível
            If Txt_Id.Enabled = True Then
                Call Txt_Id.Focus()
            End If
        Else
            'Focar de acordo com a opção disponível
            If Txt_Sigla.Enabled = True Then
                Call Txt_Sigla.Focus()
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lint_result As Integer = -1
        ' A non-numeric or empty Txt_Id becomes 0, so "12" gives 12 and "" gives 0.
        Dim ldbl_id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        lint_result = Save(Me, istr_Table_Name, ldbl_id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' Only results 1 and 2 are acted on; result 2 asks whether to reactivate, with No as the
        ' default button, and the toolbar is reset only if Save_Reactivate returns True.
        Select Case lint_result
            Case 1 ' Salvou com Sucesso
                Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            Case 2 'Registro Desativado
                If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    If Save_Reactivate(New String() {istr_Table_Name}, ldbl_id, "", "") = True Then
                        Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                    End If
                End If
        End Select
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' Exclui o Registro Atual
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) = True Then
            ' Rotina de Registro Default de Botões
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves five buttons, dispatching on the lower-cased name of the button that
    ''' raised the event; the first constant it contains wins, so the order of the checks matters.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        'Pode-se crir uma clsúla case para tratamento de descrição do objeto, ligando um case a variável
        Dim lstr_Object_Name As String = sender.Name.ToString.ToLower

        If lstr_Object_Name.Contains(CO_Btn_Manager_Search) Then
            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf lstr_Object_Name.Contains(CO_Btn_Manager_Next) Then
            ' Next starts from the current id, or 0 when Txt_Id is not numeric; Previous falls
            ' back to 1 instead, so an empty box gives Localizar(1, previous). First and Last
            ' ignore the id and pass 0.
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf lstr_Object_Name.Contains(CO_Btn_Manager_Previous) Then
            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf lstr_Object_Name.Contains(CO_Btn_Manager_First) Then
            Call Localizar(0, CO_Navigate_First)
        ElseIf lstr_Object_Name.Contains(CO_Btn_Manager_Last) Then
            Call Localizar(0, CO_Navigate_Last)
        End If

        lstr_Object_Name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) Then
            ' Txt_Id.Text is compared with a number through late-bound conversion; that is safe
            ' only because IsNumeric has just been checked.
            If Txt_Id.Text > 0 Then
                'Definir Registro como padrão
                Set_Default_Registry(istr_Table_Name, CType(Txt_Id.Text, Double), "", "")
            End If
        End If
    End Sub

#End Region

#Region "Rotinas de Status"

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Visualiza o Histórico de Alterações do Registro Atual
        Call Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

#End Region

#Region "Chamada de Rotinas de Busca"

    ''' <summary>
    ''' A lookup happens only for a positive id that differs from the value captured on GotFocus:
    ''' entering with 5 and leaving with 8 loads 8, while leaving with 5 does nothing. A blank box
    ''' is reset to "0", and "0" itself stays unchanged.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If Not ibln_control_search Then Exit Sub

        If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
            If Not idbl_Ctrl_Ids = sender.text Then
                Call Localizar(sender.Text)
            End If
        Else
            If sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If Not ibln_control_search Then Exit Sub
        sender.SelectAll()
        ' Captures the id on entry so that LostFocus can tell whether the user changed it.
        idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Call Integer_Only(e.KeyChar, Nothing)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside Txt_Id opens the search directly, without going through the form-level guard.
        If e.KeyCode <> Keys.F3 Then Exit Sub

        e.SuppressKeyPress = True
        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If Not ibln_control_search Then Exit Sub
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Only Txt_Descricao gets the capitalisation on leave; Txt_Sigla just has its text selected on
    ''' entry.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If Not ibln_control_search Then Exit Sub
        sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

    Sub Localizar(Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim lint_result As Integer = -1

        ' Search fills the form's controls, which can fire focus events, so the guard stays off
        ' for the whole call and is restored at the end.
        ibln_control_search = False
        ' The view is searched when it exists, otherwise the table, matching the source used to
        ' build ICtrl_Fields_Control_Search.
        lint_result = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A negative result leaves both the id and the toolbar untouched. A result of 1 records
        ' the id now shown, and 0 resets Txt_Id to 0 and returns focus to it when it is editable.
        If lint_result > -1 Then
            If lint_result = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            Else
                If lint_result = 0 Then
                    If Txt_Id.Enabled = True Then
                        Txt_Id.Text = 0
                        Txt_Id.Focus()
                    End If
                End If
            End If

            'Mudando o visual do objeto deacordo com a regra
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        'Desabilitar controles que não tem permissão de escrita
        If Not istr_Criterion_Owner.Trim.Length = 0 Then
            ' The lock is reapplied after every search, so Txt_Id stays disabled under an owner
            ' criterion whatever the toolbar reset above changed.
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True
    End Sub

#End Region

End Class
