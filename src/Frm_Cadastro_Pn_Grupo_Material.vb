' Edits the records of one database table, whose name comes from the form's own name, along with a
' matching "vw_" view that is kept only if it exists. The constructor reads the optional
' Call_Forms parameters: an owner criterion, the name of a method to call on the owner when the
' form closes, and a starting Id. It then caches the controls bound to the table's fields, and
' Load shows that starting record if one was given. Toolbar clicks and keyboard shortcuts both end
' up in the same click handlers, which call shared routines (Save, Exclude, Search, printing,
' audit) and then reset the toolbar through Rule_Button_Registration_Default. The flag
' ibln_control_search is shared state: Localizar and the key handlers clear it while they move
' focus, so the Txt_Id focus handlers neither start searches nor overwrite the remembered Id, and
' they set it back afterwards.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Sup.Mod_Head
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Cls_Messages
Imports Falcon_Sup.Clas_Data

Partial Public Class Frm_Cadastro_Pn_Grupo_Material
#Region "Atributos Locais"
    ''' <summary>
    ''' Owner criterion; empty means the form stands alone. When set, it is passed to Search and
    ''' Search_Table_Dinamic, and Txt_Id is disabled in Load and after every Localizar so the user
    ''' cannot type another Id.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Last known Id. It is set from the parameters, from Txt_Id on GotFocus and after a successful
    ''' Localizar, and Txt_Id_LostFocus compares against it to skip searching again for the same Id.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' While False, the focus handlers of Txt_Id, Txt_Sigla and Txt_Descricao do nothing, so focus
    ''' moves made by code cause no searches or text changes.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the Owner form that FormClosing calls through CallByName, passing this
    ''' form; empty means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks; wherever the bare name is needed the code strips them with
    ''' Replace("`", "").
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Becomes empty in the constructor when Valid_Table_Exists reports that the view is absent.
    ''' </summary>
    Private istr_View_Name As String = String.Empty

    '-> variável para subir vetor que armazenam os dados dos campos de toda a tela somente uma vez
    Private ICtrl_Fields_Control_Search() As Control = Nothing
#End Region

#Region "Construtor da Classe"
    ''' <summary>
    ''' Order matters: istr_Table_Name must be set before Initialize_Controls, which reads it. For
    ''' example, if Normalize_Table_Name returned abc, the table would be `abc` and the view
    ''' `vw_abc`.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        ' Esta chamada é requerida pelo designer.
        InitializeComponent()
        '
        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        '
        '
        ' Define o nome da tabela
        '
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"

        '
        ' Define o nome da view
        '
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        '
        ' Valida se existe a VIEW
        ' 
        If Not Valid_Table_Exists(istr_View_Name) Then
            ' A missing view leaves the name empty rather than pointing at a table that does not
            ' exist.
            istr_View_Name = String.Empty
        End If

        '
        ' Preenche variável para excluir forms da lista 
        '
        If Not IsNothing(Parameters_Forms) Then
            ' Nothing is turned into "" here because Load, FormClosing and Localizar call .Trim on
            ' these strings, which would throw on Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            '
            ' Tratar quando o usuário interagir com a grid, enviando o id selecionado
            '
            If Parameters_Forms.Id > 0 Then
                ' The Id is stored only when positive, and Load then calls Localizar with it; the
                ' toolbar is set up for the owner criterion only in this case.
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        '
        ' Inicializa os controles da tela 
        '
        ' Localizar passes ICtrl_Fields_Control_Search to Search. That array is filled here, on
        ' the UI thread, before Load runs.
        Initialize_Controls()
    End Sub
#End Region

#Region "Thread's"
    Private Sub Initialize_Controls()
        ' Gets the controls for the bare table name once; every later Search reuses this cached
        ' array.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, istr_Table_Name.Replace("`", ""))
    End Sub
#End Region

#Region "Eventos do Formulário"
    '
    '-> Carrega
    '
    Private Sub Frm_Cadastro_Pn_Grupo_Material_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '
        ' Trocar ícone do Form
        '
        If Not IsNothing(Me.Owner) Then
            ' Takes the owner's icon so the child window looks like its parent.
            Me.Icon = Owner.Icon
        End If

        '
        ' Preparando os botões padrões
        '
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' With no owner criterion the toolbar gets its default setup, keyed by the Excluir
            ' button text; with a criterion, only Txt_Id is locked instead.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        '
        ' Verifica se existe a ID de referência
        '
        If idbl_Ctrl_Ids > 0 Then
            ' Loads the record given to the constructor, using the CO_Navigate_Broad navigation
            ' type.
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub
    '-> Fechado
    Private Sub Frm_Cadastro_Pn_Grupo_Material_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        '
        ' Traz o owner (Forms Pai) para frente
        '
        If Not IsNothing(Me.Owner) Then
            ' Brings the parent forward so focus returns to it after this window goes away.
            Me.Owner.BringToFront()
        End If
        '
        ' Chamando o dispose do forms para destruir objetos do forms da memória
        '
        Me.Dispose()
    End Sub
    '-> Fechando
    Private Sub Frm_Cadastro_Pn_Grupo_Material_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        '
        ' Excluir forms da lista Pai
        '
        If Not IsNothing(Me.Owner) AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            ' Late-bound call: the named method must exist on the owner and take one argument, or
            ' CallByName fails at run time; FormClosing runs before the form is disposed, so the
            ' owner still gets a live reference.
            CallByName(Me.Owner, istr_Method_Exclude_Form_List, vbMethod, Me)
        End If
    End Sub
    '-> Key Events
    Private Sub Frm_Cadastro_Pn_Grupo_Material_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Ctrl+arrow navigation works only when neither Alt nor Shift is held. Each key clicks its
        ' toolbar button only if that button is enabled, so the keyboard follows the same toolbar
        ' state as the mouse.
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up
                        ' Ctrl+Up goes to the first record, Ctrl+Left to the previous, Ctrl+Right
                        ' to the next and Ctrl+Down to the last.
                        e.SuppressKeyPress = True
                        ' Localizar o primeiro registro
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        ' Localizar o registro anterior
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        ' Localizar o próximo registro
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        ' Localizar o último registro
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        ' Localiza um registro : Botão Localizar
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub
    '-> Key Events
    Private Sub Frm_Cadastro_Pn_Grupo_Material_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The Ctrl branch does not check Alt or Shift. The flag is cleared so that focus changes
        ' caused by the clicked buttons do not trigger Txt_Id searches, and it is set again after
        ' the Select.
        If e.Control Then
            '
            ' Desligando atualização dos controles
            '
            ibln_control_search = False

            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed without any action.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    ' +Novo registro : Botão Novo
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    ' +Salvar um registro : Botão salvar
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    ' +Exclui um registro : Botão Excluir
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    ' +Localiza um registro : Botão Localizar
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    ' +Imprimir um registro : Botão Imprimir
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    ' +Padrão : Botão Padrão
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                ' Ctrl+F behaves like Escape: it clicks Fechar when that is enabled, otherwise
                ' Novo, which resets the form instead of closing it.
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' +Fechar : Busca o botão fechar ou novo
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        'Preparamos os botões
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys are not suppressed, so their normal handling by the focused control
                ' still happens.
                Case Keys.C
                    ' validar teclar
                Case Keys.D
                    ' validar teclar
                Case Keys.G
                    ' validar teclar
                Case Keys.H
                    ' validar teclar
                Case Keys.M
                    ' validar teclar
                Case Keys.O
                    ' validar teclar
            End Select

            '
            ' Ligando novamente atualização dos controles
            '
            ibln_control_search = True
        ElseIf Not e.Alt AndAlso Not e.Shift Then
            '
            ' Desligando atualização dos controles
            '
            ibln_control_search = False

            ' Function keys and Escape are handled only when neither Alt nor Shift is held: F2
            ' Novo, F3 Localizar, F6 Salvar, F7 Imprimir, F8 Excluir, F10 Padrao.
            Select Case e.KeyCode
                Case Keys.F2
                    e.SuppressKeyPress = True
                    ' +Novo registro : Botão Novo
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.F3
                    e.SuppressKeyPress = True
                    ' +Localiza um registro : Botão Localizar
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                ' F5, F11 and F12 are swallowed without any action.
                Case Keys.F5
                    e.SuppressKeyPress = True
                Case Keys.F6
                    e.SuppressKeyPress = True
                    ' +Salvar um registro : Botão salvar
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.F7
                    e.SuppressKeyPress = True
                    ' +Imprimir um registro : Botão Imprimir
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.F8
                    e.SuppressKeyPress = True
                    ' +Exclui um registro : Botão Excluir
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.F10
                    e.SuppressKeyPress = True
                    ' +Padrão : Botão Padrão
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F11
                    e.SuppressKeyPress = True
                Case Keys.F12
                    e.SuppressKeyPress = True
                Case Keys.Escape
                    e.SuppressKeyPress = True

                    ' +Fechar : Busca o botão fechar ou novo
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        'Preparamos os botões
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' The flag is set again before the focus moves, so the normal field handlers run.
                ' For example, leaving Txt_Id with 5 typed calls Localizar(5, "Geral").
                Case Keys.Enter
                    '
                    ' Ligando novamente atualização dos controles
                    '
                    ibln_control_search = True

                    e.SuppressKeyPress = True
                    ' Enter acts like Tab: it moves forward through tab-stop controls, including
                    ' nested ones, and does not wrap past the last control.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                Case Keys.F4
                    ' Validar Teclas
                Case Keys.F9
                    ' Validar Teclas
            End Select

            '
            ' Ligando novamente atualização dos controles
            '
            ibln_control_search = True
        End If
    End Sub
#End Region

#Region "Eventos Controles"
    '
    '-> Bartoolbar
    '
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' Resets the toolbar keyed by Novo's text. The button's text is then lowercased and
        ' stripped of its "&" accelerator (for example "&Novo" becomes "novo") and compared with
        ' CO_Rule_New to choose whether focus goes to Txt_Sigla or to Txt_Id.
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
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' Save returns 1 to reset the toolbar and 2 to offer reactivation; any other value leaves
        ' the form as it is. An empty or non-numeric Id is passed as 0.
        Dim int_rtn As Integer = -1
        Dim Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        '
        ' Salvar registro
        '
        int_rtn = Save(Me, istr_Table_Name, Id)

        '
        ' Configurando botões
        '
        If int_rtn = 1 Then
            ' Preparando botões para novo
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        ElseIf int_rtn = 2 Then
            '
            ' Verifica se o registro esta inativo, caso esteja , pergunta ao usuário se deseja reativa-lo
            '
            Dim str_Mensagem As String = "Este registro está desativado." & vbCrLf & _
                                         "Deseja reativar este registro?"

            ' No is the default button, so pressing Enter does not reactivate the record by
            ' accident.
            If MessageBox.Show(str_Mensagem, Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The toolbar is reset only if the reactivation succeeds.
                If Save_Reactivate(New String() {istr_Table_Name}, Id) Then
                    ' Preparando botões para novo
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' The Id is passed as 0 when Txt_Id is not numeric; the toolbar is reset only when Exclude
    ''' returns True.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        '
        ' Excluir o registro
        '
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) Then
            '
            ' Preparando porém botões
            ' 
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        End If
    End Sub
    ''' <summary>
    ''' One handler serves five buttons and picks the action by whether the lowercased button name
    ''' contains each constant. The first match wins, so the order of the tests matters if one
    ''' constant is contained in another name.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim Name_Button As String = sender.Name.ToString.ToLower

        If Name_Button.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf Name_Button.Contains(CO_Btn_Manager_Next) Then
            ' Next starts from the current Id, or 0 if the text is not numeric; Previous falls
            ' back to 1 instead.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf Name_Button.Contains(CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf Name_Button.Contains(CO_Btn_Manager_First) Then
            ' First and Last ignore the current Id and pass 0.
            Localizar(0, CO_Navigate_First)
        ElseIf Name_Button.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If

        Name_Button = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the current record through the shared report routine, passing the table name and
        ' 1.
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a positive numeric Id can be marked as the default registry.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then
                Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text))
            End If
        End If
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' A double-click on the status bar opens the audit of the current Id, or of 0 when none is
        ' numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub
    '
    '-> Txt_Id
    '
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        ' Searches only for a positive Id that differs from the one stored on GotFocus. For
        ' example, entering with 7 and leaving with 9 calls Localizar(9); leaving with 7 does
        ' nothing. Empty text becomes "0", while other non-numeric text is left as it is.
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then
                    Localizar(CDbl(sender.Text), "Geral")
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            ' Selecting everything lets typing replace the Id instead of adding to it.
            sender.SelectAll()

            ' Armazena Id anterior
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar)
    End Sub
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' Inside Txt_Id, F3 clicks Localizar directly without checking whether the button is
        ' enabled or visible.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    '
    '-> Descrição, Sigla
    '
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        ' The same select-all-on-entry behaviour applies to Sigla and Descricao.
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Only Txt_Descricao is reformatted on exit through Get_First_ToUpper; Sigla is left
    ''' untouched.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
#End Region

#Region "Métodos do Formulário"
    ''' <summary>
    ''' Search fills the cached controls and returns 1 when a record is found, 0 when none is found,
    ''' and a negative value otherwise; a negative value skips the toolbar reset. The flag stays
    ''' cleared for the whole call, so the Focus call below does not re-enter Localizar through
    ''' Txt_Id's handlers.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "Geral")
        Dim int_rtn As Integer = -1

        '
        ' Desliga atualização dos controles
        '
        ibln_control_search = False

        '
        ' Executar rotina de pesquisa
        '
        int_rtn = Search(Me, ICtrl_Fields_Control_Search, istr_Table_Name, Id, istr_Criterion_Owner, Navigate_Type)

        '
        ' Configura os botões
        '
        If int_rtn > -1 Then
            If int_rtn = 1 Then
                ' Keeps the loaded Id so a later LostFocus on the same value does not search
                ' again.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf int_rtn = 0 Then
                ' When nothing is found, Txt_Id is set to 0 and focused, but only if it is
                ' editable; with an owner criterion it stays disabled and untouched.
                If Txt_Id.Enabled Then
                    '
                    ' Limpar os controles
                    '
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            '
            ' Preparando botões para localizar
            '
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If

        '
        ' Bloqueando txt_id caso exista criterio pai
        '
        If istr_Criterion_Owner.Trim <> "" Then
            ' Reapplied after every search, whatever state the toolbar reset left Txt_Id in.
            Txt_Id.Enabled = False
        End If

        '
        ' Ligando novamente atualização dos controles
        '
        ibln_control_search = True
    End Sub
#End Region

End Class
