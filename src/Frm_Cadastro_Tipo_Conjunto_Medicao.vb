' A Windows Forms screen that reads, creates, saves, deactivates, reactivates and prints records
' of one database table, whose name comes from the form's own name. When a "vw_" view of that
' table exists, reads go through the view; every write goes to the table. The constructor resolves
' the table and view names, takes the optional call parameters and builds the array of bound field
' controls before Load runs. Load places the window, sets the toolbar and, when an ID was passed,
' fetches that record through Localizar. Toolbar clicks and keyboard shortcuts all end in button
' PerformClick calls. ibln_control_search and idbl_Ctrl_Ids work together so that focus changes
' made by code, or leaving the Id box on the same value, do not start a new lookup.
Imports Falcon_Dic
Imports Falcon_Rel
Imports Falcon_Sup

''' ----------------------------------------------------------------------------------------------------
''' <summary>
''' Formulário de Tipo de Conjunto Medição
''' </summary>
''' ----------------------------------------------------------------------------------------------------
Partial Public Class Frm_Cadastro_Tipo_Conjunto_Medicao

#Region " Declarações "

    ''' <summary>
    ''' When not empty, this value is passed to every Search and to the dynamic search dialog. In
    ''' Load it replaces the default toolbar setup with a locked Id box, and Localizar locks the Id
    ''' box again after each search.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty                                                              'Armazena o critério de fitro quando o formulário é chamado de uma lista
    ''' <summary>
    ''' Set from the constructor's Id parameter, from the Id box on entry and after each successful
    ''' search. Txt_Id_LostFocus compares the box against it to skip a query, and in Load a positive
    ''' value opens the form directly on that record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0                                                                                 'Aramazena o último ID lido para evitar releitura no mesmo ID
    ''' <summary>
    ''' While False, the GotFocus and LostFocus handlers of the text boxes do nothing. Localizar and
    ''' the shortcut handlers lower it so that focus moves and text written by code do not select
    ''' text, capitalize or start another lookup.
    ''' </summary>
    Private ibln_control_search As Boolean = True                                                                       'Controle de busca
    ''' <summary>
    ''' This name is called on Owner by late binding in FormClosing, with this form as the argument.
    ''' An empty string means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty                                                      'Método de exclusão da lista de formulários abertos. Criado para poder excluí-lo da memória quando este formulário for fechado.
    Private istr_Table_Name As String = String.Empty                                                                    'Nome da Tabela que não é passado como parâmetro
    ''' <summary>
    ''' Empty when the view does not exist. Initialize_Controls and Localizar then fall back to
    ''' istr_Table_Name, so both choose the same source.
    ''' </summary>
    Private istr_View_Name As String = String.Empty                                                                     'Nome da View (se tiver) que não é passado como parâmetro
    ''' <summary>
    ''' Filled by Initialize_Controls in the constructor.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing                                                          'Array para guardar os campos de controle da tabela para realizar as buscas de consulta.

#End Region

#Region " Construtores "

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Construtor
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        'Chamada necessária para o Windows form designer.
        Me.InitializeComponent()

        ' The normalized form name is wrapped in backticks. For example, if Normalize_Table_Name
        ' returned tipo_conjunto, the field would hold `tipo_conjunto`.
        Me.istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"                                'Passa para a variável o nome da tabela recebida pelo nome do formulário
        ' The backticks are stripped before the prefix is added and then put back, so
        ' `tipo_conjunto` becomes `vw_tipo_conjunto`.
        Me.istr_View_Name = "`vw_" & Me.istr_Table_Name.Replace("`", "") & "`"                                          'Caso a View tenha um padrão de acrescentar um "vw_" antes do nome, ele já estará aqui em cima
        ' The check runs once per instance, so the read source is fixed for the life of the form.
        If Not Mod_Structure_Table.Valid_Table_Exists(Me.istr_View_Name, "") Then Me.istr_View_Name = String.Empty     'Testa se a VIew existe. Caso não exista, não está criada no banco e o valor vazio deve ser mantido

        If Not IsNothing(Parameters_Forms) Then                                                                         'Verifica que foram enviados parâmetros
            ' A Nothing value becomes an empty string, so the later .Trim calls on these fields
            ' never run on Nothing.
            Me.istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            Me.istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' An ID of zero or less is ignored, and the form opens with no record loaded. The
            ' toolbar criterion setup below also runs only when an ID is given.
            If Parameters_Forms.Id > 0 Then                                                                             'Caso o formulário seja enviado com um ID, ele já estará neste parâmetro
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
            End If
        End If

        ' The field lookup runs here, on the UI thread. ICtrl_Fields_Control_Search is written
        ' before Load, so it is ready when Localizar reads it.
        Me.Initialize_Controls()                                                                                        'Carrega as constantes antes do carregamento do formulário

    End Sub

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Método de Inicialização dos controles
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Initialize_Controls()
        ' Uses the view name when one exists and the table name otherwise, with backticks removed,
        ' so the controls match the columns that Localizar's Search reads from the same source.
        Me.ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, CStr(IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name.Replace("`", ""), Me.istr_View_Name.Replace("`", ""))), SS_All, "", False)
    End Sub

#End Region

#Region " Eventos "

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Load do formulário
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Frm_Cadastro_Tipo_Conjunto_Medicao_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Without an owner, the icon and position stay as the designer set them.
        If Not Me.Owner Is Nothing Then                                                                             'Verifica se tem algum parent
            Me.Icon = Me.Owner.Icon                                                                                 'Coloca o icone na janela
            ' Centering and the 30-pixel downward shift apply only when the owner's name contains
            ' the list-form prefix.
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then                                        'Verifica se o formulário é uma lista de cadastro
                Clas_Main.Center_Form_By_Owner(Me, Me.Owner)                                                        'Posiciona o formulário em relação ao formulário pai
                Me.Top = Me.Top + 30                                                                                'Joga o formulário para baixo um pouco
            End If
        End If

        ' Without an owner criterion, the toolbar gets the default rule keyed by the Excluir
        ' button's text, which is the same state applied after a successful delete.
        If Me.istr_Criterion_Owner.Trim.Length = 0 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            ' With a criterion, the user cannot type an ID. Records are reached only through
            ' navigation and search, which carry the criterion.
            Me.Txt_Id.Enabled = False
        End If

        ' Runs after the toolbar setup above, so the toolbar state that Localizar applies on a
        ' result replaces it.
        If Me.idbl_Ctrl_Ids > 0 Then Me.Localizar(Me.idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)

    End Sub

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Fechamento deste formulário
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Frm_Cadastro_Tipo_Conjunto_Medicao_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()                                                         'Envia o formulário pai para frente
        ' After Dispose this instance cannot be shown again, so a caller must create a new form
        ' each time.
        Me.Dispose()                                                                                                    'Depois que o formulário é fechado, ele é expurgado da memória, para ser limpo
    End Sub

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Validação para fechar o formulário. A intenção é chamar o método que retirou este formulário da
    ''' lista de instâncias abertas.
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Frm_Cadastro_Tipo_Conjunto_Medicao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The callback needs both an owner and a method name. CallByName resolves the name at run
        ' time, so the owner must have a public method with that name that accepts this form.
        If Not Me.Owner Is Nothing Then
            If Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Validação do uso das teclas de atalho geral com o ctrl pressionado
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Frm_Cadastro_Tipo_Conjunto_Medicao_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Ctrl with an arrow key jumps to the first, previous, next or last record. Holding Alt or
        ' Shift cancels this. Each click happens only if the button is enabled, so the toolbar
        ' state sets the navigation limits.
        If e.Control = True Then
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    Case Is = Keys.Up
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Is = Keys.Left
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Is = Keys.Right
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Is = Keys.Down
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    ' Ctrl+F3 does the same as F3 alone, but also requires the Localizar button to
                    ' be visible.
                    Case Is = Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Validação do uso das teclas de atalho geral
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Frm_Cadastro_Tipo_Conjunto_Medicao_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' For the whole Ctrl branch the flag is held False, so a button click that moves focus out
        ' of the Id box does not also run its lookup. The flag is raised again after the Select
        ' for every key.
        If e.Control = True Then
            Me.ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed and do nothing.
                Case Is = Keys.A
                    e.SuppressKeyPress = True
                Case Is = Keys.N
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Is = Keys.S
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Is = Keys.E
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Is = Keys.L
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Is = Keys.I
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Is = Keys.B
                    e.SuppressKeyPress = True
                Case Is = Keys.P
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                ' Ctrl+F closes the form when Fechar is enabled. Otherwise it acts like Novo, if
                ' Novo is enabled and visible.
                Case Is = Keys.F
                    e.SuppressKeyPress = True
                    If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys match but do nothing and are not suppressed, so the focused control
                ' still receives them.
                Case Is = Keys.C
                Case Is = Keys.D
                Case Is = Keys.G
                Case Is = Keys.H
                Case Is = Keys.M
                Case Is = Keys.O
            End Select
            Me.ibln_control_search = True
        Else
            ' With Alt or Shift held, no function key is handled and the flag is not touched.
            If e.Alt = False AndAlso e.Shift = False Then
                Me.ibln_control_search = False
                Select Case e.KeyCode
                    Case Is = Keys.F2
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Is = Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    ' F5, F11 and F12 are swallowed with no action.
                    Case Is = Keys.F5
                        e.SuppressKeyPress = True
                    Case Is = Keys.F6
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Is = Keys.F7
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Is = Keys.F8
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Is = Keys.F10
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Is = Keys.F11
                        e.SuppressKeyPress = True
                    Case Is = Keys.F12
                        e.SuppressKeyPress = True
                    ' Escape follows the same rule as Ctrl+F: close when Fechar is enabled,
                    ' otherwise Novo.
                    Case Is = Keys.Escape
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The flag is raised before the move, so leaving the Id box with Enter does
                    ' run its LostFocus lookup. SelectNextControl moves forward over tab stops,
                    ' including nested ones, without wrapping, so on the last control focus stays
                    ' put.
                    Case Is = Keys.Return
                        Me.ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    ' F4 and F9 match but do nothing and are not suppressed.
                    Case Is = Keys.F4
                    Case Is = Keys.F9
                End Select
                Me.ibln_control_search = True
            End If
        End If
    End Sub

#End Region

#Region " Barra de Opções "

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Botão para fechar este formulário
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Botão para gerar um novo registro
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The toolbar rule keyed by Novo's text runs first. The sender's text is read after that,
        ' lowercased and stripped of "&", so focus goes to the Id box when it equals CO_Rule_New
        ' and to Sigla otherwise.
        Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        If sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then
            If Me.Txt_Id.Enabled Then Me.Txt_Id.Focus()
        Else
            If Me.Txt_Sigla.Enabled Then Me.Txt_Sigla.Focus()
        End If
    End Sub

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Botão para salvar as alterações
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim intResultado As Integer = -1
        ' A blank or non-numeric Id box is sent to Save as 0.
        Dim dblId As Double = CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))

        ' A result of 1 resets the toolbar and 2 offers reactivation. Any other result leaves the
        ' form and the toolbar as they were.
        intResultado = Mod_Query.Save(Me, Me.istr_Table_Name, dblId, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        If intResultado = 1 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf intResultado = 2 Then                                                                                'Significa que foi encontrado um registro desativado com este mesmo ID.
            ' The second button, No, is the default, so pressing Enter on the prompt does not
            ' reactivate.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The table name goes in as a one-element array. The toolbar is reset only when
                ' reactivation returns True.
                If Mod_Query.Save_Reactivate({istr_Table_Name}, dblId, "", "") Then Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            End If
        End If

    End Sub

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Botão para desativar um registro
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The current ID, or 0 when the box is not numeric, is deactivated. The toolbar is reset
        ' only when Exclude returns True.
        If Mod_Query.Exclude(Me, Me.istr_Table_Name, CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), "", "", True) Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Botões para localizar e navegar entre os registros
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves five buttons. It picks the action by a substring of the lowercased
        ' control name, tested in the order search, next, previous, first, last, and the first
        ' match wins.
        Dim strNome As String = sender.Name.ToString.ToLower
        If strNome.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            ' The dynamic search runs against the table, not the view, with the owner criterion
            ' and the default search method name.
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, Me.istr_Table_Name, Me.istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf strNome.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next starts from the ID in the box, or from 0 when the box is not numeric.
            Me.Localizar(CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), Clas_Objetos.CO_Navigate_Next)
        ElseIf strNome.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            ' Previous falls back to 1 instead of 0 when the box is not numeric.
            Me.Localizar(CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1)), Clas_Objetos.CO_Navigate_Previous)
        ElseIf strNome.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last pass ID 0, so the navigation type alone picks the record.
            Me.Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf strNome.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Me.Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        strNome = Nothing
    End Sub

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Botão para imprimir
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints using the table name and the fixed argument 1.
        Print_Cadastro_Falcon_Tipo_Modelo(Me, Me.istr_Table_Name, 1)
    End Sub

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Botão para gerar o registro padrão
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Marks the record as default only for a numeric ID above zero. Otherwise nothing happens
        ' and no message is shown.
        If IsNumeric(Me.Txt_Id.Text) Then If CDbl(Me.Txt_Id.Text) > 0 Then Mod_Query.Set_Default_Registry(Me.istr_Table_Name, CDbl(Me.Txt_Id.Text), "", "")
    End Sub

#End Region

#Region " Barra de Estado "

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Abre o formulário de visualização dos campos de auditoria
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit view for the current ID, or 0 when the box is not numeric.
        Mod_Head.Visualize_Audit(Me, Me.istr_Table_Name, CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), "")
    End Sub

#End Region

#Region " Campos de textos "

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Localiza o registro pelo código informado
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        ' For example, entering the box on "5" stores 5. Leaving it on "5" runs no query, and
        ' leaving on "7" calls Localizar(7). A blank box becomes "0", while zero or non-numeric
        ' text is left as it is.
        If Me.ibln_control_search = True Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                ' sender.Text is converted to the Double parameter implicitly.
                If Me.idbl_Ctrl_Ids <> CDbl(sender.text) Then Me.Localizar(sender.Text)
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Seleciona todos os valores do texto
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As system.EventArgs) Handles Txt_Id.GotFocus
        ' The value is stored on entry so that LostFocus can tell whether the user changed the ID.
        If Me.ibln_control_search = True Then
            sender.SelectAll()
            Me.idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Digitar somente números
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Integer_Only receives the typed character, with ControlChars.NullChar as its second
        ' argument.
        Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Registra o atalho F3 para pesquisa
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' Unlike the form-level shortcuts, F3 here clicks Localizar without checking whether it is
        ' enabled or visible.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Seleciona todo o texto nos campos com restrições de foco
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        ' Handles both Descricao and Sigla.
        If Me.ibln_control_search = True Then sender.SelectAll()
    End Sub

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Deixa a primeira letra sempre maiúscula
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Only Descricao is capitalized on leaving. Sigla is not in this handler's list.
        If Me.ibln_control_search = True Then sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

#End Region

#Region " Sub-rotinas e métodos "

    ''' ----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Método para localizar os dados no Banco de Dados
    ''' </summary>
    ''' ----------------------------------------------------------------------------------------------------
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim intReturn As Integer = -1

        ' Lowered so that the field writes and focus moves made during Search and below do not
        ' re-enter the Id box handlers and start a nested lookup.
        Me.ibln_control_search = False
        ' Reads from the view when it exists, otherwise the table, and fills the controls
        ' collected in Initialize_Controls.
        intReturn = Mod_Query.Search(Me, Me.ICtrl_Fields_Control_Search, CStr(IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name, Me.istr_View_Name)), Id, Me.istr_Criterion_Owner, Navigate_Type, "", False)

        ' A negative result changes neither the toolbar nor idbl_Ctrl_Ids. For 0 and 1 the toolbar
        ' is reset with the Localizar rule after the branch.
        If intReturn > -1 Then
            If intReturn = 1 Then
                ' The ID is taken from the box after Search has filled it, so a navigation call
                ' records the record actually loaded, not the ID that was passed in.
                Me.idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))
            ElseIf intReturn = 0 Then
                If Me.Txt_Id.Enabled Then
                    ' The integer 0 becomes the text "0". Focus is set while the flag is still
                    ' False, so GotFocus neither selects the text nor stores the ID.
                    Me.Txt_Id.Text = 0
                    Me.Txt_Id.Focus()
                End If
            End If
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Applied after every search, whatever state Search or the toolbar rule left the Id box
        ' in.
        If Me.istr_Criterion_Owner.Trim.Length > 0 Then Me.Txt_Id.Enabled = False

        Me.ibln_control_search = True

    End Sub

#End Region

End Class
