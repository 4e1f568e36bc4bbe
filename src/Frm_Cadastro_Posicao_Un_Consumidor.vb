' Maintains records of one database table through a form whose table name comes from the form's
' own name; toolbar buttons and keyboard shortcuts drive new, save, delete, search, navigation,
' print, set-default and audit actions through shared library routines. The constructor builds the
' backtick-quoted table name and an optional "vw_" view, reads the caller's parameters, and fills
' the list of search controls before Load runs. Localizar is the single path for loading a record
' into the controls. It clears ibln_control_search while Search fills them, so the focus and draw
' handlers that check that flag stay idle, and then sets it again. idbl_Ctrl_Ids keeps the last
' loaded id, so leaving Txt_Id searches only when the typed id has changed.
Imports System.ComponentModel

Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Clas_Cadastro
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Rel.mod_Impressao

Imports Falcon_Sup.Clas_Scroll_Bar
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Enum_Class

Partial Public Class Frm_Cadastro_Posicao_Un_Consumidor

#Region "Declarações"
    ''' <summary>
    ''' Filter passed to Search and Search_Table_Dinamic; when it is not empty the form starts with
    ''' Txt_Id disabled and Localizar keeps it disabled after every search.
    ''' </summary>
    Private istr_Criterion_Owner  As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded, or the id present when Txt_Id got focus; Txt_Id_LostFocus
    ''' compares against it so the same id is not searched twice.
    ''' </summary>
    Private idbl_Ctrl_Ids         As Double = 0
    ''' <summary>
    ''' Guard flag, False while Localizar fills the controls or a shortcut key is handled, so the
    ''' GotFocus, LostFocus and DrawItem handlers skip their work during changes made by code.
    ''' </summary>
    Private ibln_control_search   As Boolean = True
    ''' <summary>
    ''' Name of a method on Owner that is called by name, with this form as the argument, when the
    ''' form is closing; an empty value means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List    As String       = String.Empty
    ''' <summary>
    ''' Backtick-quoted table name, set once in the constructor and used for save, delete, print,
    ''' default, audit and dynamic search.
    ''' </summary>
    Private istr_Table_Name                  As String       = String.Empty
    ''' <summary>
    ''' Backtick-quoted "vw_" view name, or empty when that view does not exist; when it is set,
    ''' record loading reads from the view instead of the table.
    ''' </summary>
    Private istr_View_Name                   As String       = String.Empty
    ''' <summary>
    ''' Controls bound to the search fields; it must be filled before the first Localizar, which is
    ''' why the constructor builds it instead of Load.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Windows.Forms.Control()  = Nothing
#End Region

#Region "Construção do formulário"
    ''' <summary>
    ''' Order matters: the table and view names must exist before Initialize_Controls, and the id
    ''' stored here is what Load later uses to open the requested record.
    ''' </summary>
    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        istr_Table_Name = "`" & Global.Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Strips the backticks and wraps the name again with the prefix, so `abc` becomes
        ' `vw_abc`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        'Verifica se existe esta view, caso não tenha deixa vazio
        If Not Valid_Table_Exists(istr_View_Name, "") Then
            ' An empty view name makes both Initialize_Controls and Localizar fall back to the
            ' table.
            istr_View_Name = String.Empty
        End If

        'Inicializar Variáveis Complementares
        If (Not IsNothing(Parameters_Forms)) Then
            ' Null parameters are stored as empty strings, so the later .Trim.Length checks on
            ' these fields always have a string to work on.
            istr_Method_Exclude_Form_List    = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner             = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive id stores the record to preload and sets up the toolbar for the
            ' owner criterion; zero or a negative id leaves the form in its default state.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        'Carrega os campos usados na pesquisa do formulário, antes do Load
        Initialize_Controls()
    End Sub
    ''' <summary>
    ''' Runs on the UI thread, called from the constructor, and assigns the control list that
    ''' Localizar passes to Search, based on the view when one exists, otherwise the table.
    ''' </summary>
    Private Sub Initialize_Controls()
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf((istr_View_Name.Trim.Length = 0), _
                                                                                        istr_Table_Name.Replace("`", ""), _
                                                                                        istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
#End Region

#Region "Inicialização do formulário"
    Private Sub Frm_Cadastro_Posicao_Un_Consumidor_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        If (Not IsNothing(Owner)) Then
            Icon = Owner.Icon
            ' Forms opened from a list form are centred over it and then moved down 30 pixels.
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Global.Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)
                Top += 30
            End If
        End If

        'Define o formulário para inicialização com Criterion_Owner
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' Without an owner criterion the toolbar is set by the shared rule, using the delete
            ' button's caption; with a criterion that step is skipped and Txt_Id is locked
            ' instead.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If

        'Inicializa os combo simbolos
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")
        ' Preloads the id given through the constructor parameters, after the image combo has been
        ' filled.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids)
        End If
    End Sub
    ''' <summary>
    ''' Sends focus back to the owner and then disposes the form; FormClosing runs before this, so
    ''' the owner callback happens while the form is still whole.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Un_Consumidor_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Verifica se o formulário tem um owner para enviar o foco
        If Not IsNothing(Owner) Then
            Owner.BringToFront()
        End If
        Dispose()
    End Sub
    Private Sub Frm_Cadastro_Posicao_Un_Consumidor_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Indica ao formulário que chamou que ele está saindo de cena
        If (Not IsNothing(Owner)) Then
            If (istr_Method_Exclude_Form_List.Trim.Length > 0) Then
                ' Late-bound call; if Owner has no public method with this name, it fails at run
                ' time while the form is closing.
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If 
        End If
    End Sub
#End Region

#Region "Funções de uso geral no sistema"
    ''' <summary>
    ''' Ctrl with Up, Left, Right or Down maps to first, previous, next and last, and Ctrl+F3 to
    ''' search, each only when its button is enabled; any Alt or Shift combination is ignored.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Un_Consumidor_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If (e.Control = True) Then
            If (e.Alt = False) AndAlso (e.Shift = False) Then
                Select Case e.KeyCode
                    Case Windows.Forms.Keys.Up
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True) Then
                            Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case Windows.Forms.Keys.Left
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True) Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case Windows.Forms.Keys.Right
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True) Then
                            Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case Windows.Forms.Keys.Down
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True) Then
                            Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case Windows.Forms.Keys.F3
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True) Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ctrl+N, S, E, L, I, P and F, and the plain keys F2, F3, F6, F7, F8, F10 and Escape, press
    ''' the matching toolbar button when it is enabled and visible. The search flag stays off while
    ''' the button runs, so focus changes it causes do not start a Txt_Id lookup.
    ''' </summary>
    Private Sub Frm_Cadastro_Posicao_Un_Consumidor_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (e.Control = True) Then
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A is only suppressed at form level; no action runs.
                Case Windows.Forms.Keys.A
                    'Seleciona todos os dados do componente (documenta a utilização)
                    e.SuppressKeyPress = True
                Case Windows.Forms.Keys.N
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Windows.Forms.Keys.S
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Windows.Forms.Keys.E
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Windows.Forms.Keys.L
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True) And (Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Windows.Forms.Keys.I
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Windows.Forms.Keys.B 'B
                    e.SuppressKeyPress = True
                Case Windows.Forms.Keys.P
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True) Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                ' Ctrl+F closes the form when the close button is enabled; when it is disabled, it
                ' presses New instead, if New is available.
                Case Windows.Forms.Keys.F
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False) Then
                        If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys fall through with no action and no suppression.
                Case Windows.Forms.Keys.C  'C
                Case Windows.Forms.Keys.D
                Case Windows.Forms.Keys.G
                Case Windows.Forms.Keys.H 'H
                Case Windows.Forms.Keys.M 'M
                Case Windows.Forms.Keys.O 'O
            End Select
            ibln_control_search = True
        Else
            If (e.Alt = False) AndAlso (e.Shift = False) Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Windows.Forms.Keys.F2
                        'Atiça o no novo
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Windows.Forms.Keys.F3
                        'Atiça o setor de pesquisa
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True) Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                    Case Windows.Forms.Keys.F5
                        e.SuppressKeyPress = True
                    Case Windows.Forms.Keys.F6
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True) Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Windows.Forms.Keys.F7
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True) Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Windows.Forms.Keys.F8
                        'Atiça o setor de Exclusao de cadastro
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True) Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Windows.Forms.Keys.F10
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True) Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Windows.Forms.Keys.F11
                        e.SuppressKeyPress = True
                    Case Windows.Forms.Keys.F12
                        e.SuppressKeyPress = True
                    Case Windows.Forms.Keys.Escape
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False) Then
                            If (Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True) AndAlso (Tsp_Barra_Opcoes_Tsb_Novo.Visible = True) Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The flag is set back to True before focus moves, so the leaving and entering
                    ' fields run their normal GotFocus and LostFocus logic, including the id
                    ' lookup.
                    Case Windows.Forms.Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Windows.Forms.Keys.F4
                    Case Windows.Forms.Keys.F9
                End Select
                ibln_control_search = True
            End If
        End If
    End Sub
#End Region

#Region "Ações da barra de botões"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)
        'Seta o foco no campo de cadastrado 
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            If (Txt_Sigla.Enabled = True) Then Txt_Sigla.Focus()
        Else
            If Txt_Id.Enabled = True Then Txt_Id.Focus()
        End If
        'Inicializa os combo simbolos
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim intReturn   As Integer = -1
        ' Text that is not numeric becomes id 0, which is what Save receives.
        Dim dblId       As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        'Salva as informações
        intReturn = Save(Me, istr_Table_Name, dblId, False, New Windows.Forms.ImageList() {Igl_Sinaleira}, New String() {CO_ImageList_Image_Position}, Nothing, Nothing, "", "", True)
        ' 1 is treated as success; 2 means the record exists but is inactive, and the user is
        ' asked whether to reactivate it, with No as the default button. Any other return leaves
        ' the toolbar as it is.
        Select Case intReturn
            Case 1
                Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            Case 2
                If (MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes) Then
                    If Save_Reactivate(New String() {istr_Table_Name}, dblId, "", "") Then
                        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                    End If
                End If
        End Select
    End Sub
    ''' <summary>
    ''' The id falls back to 0 for text that is not numeric; the toolbar is adjusted only when
    ''' Exclude reports success.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
       'Exclui a posição escolhida
        If Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            'Ajusta os botões
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub
    ''' <summary>
    ''' One handler for five buttons picks its action by testing the lowercase button name against
    ''' each constant in order: search, next, previous, first, last; the first match wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
                                                                                                Tsp_Barra_Opcoes_Tsb_Proximo.Click, _
                                                                                                Tsp_Barra_Opcoes_Tsb_Anterior.Click, _
                                                                                                Tsp_Barra_Opcoes_Tsb_Ultimo.Click, _
                                                                                                Tsp_Barra_Opcoes_Tsb_Primeiro.Click
        ' The fallback ids differ: text that is not numeric gives 0 for next but 1 for previous,
        ' while first and last pass 0 and rely on the navigation type alone.
        Dim str_name As String = sender.Name.ToString.ToLower

        'Verifica o botão pressionado
        If str_name.Contains(CO_Btn_Manager_Search) Then
            ' The dynamic search always targets the table, not the view, and receives the owner
            ' criterion.
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf str_name.Contains(CO_Btn_Manager_Next) Then
            'Localiza o próximo registro
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf str_name.Contains(CO_Btn_Manager_Previous) Then
            'Localiza o registro anterior
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf str_name.Contains(CO_Btn_Manager_First) Then
            'Localiza o Primeiro
            Localizar(0, CO_Navigate_First)
        ElseIf str_name.Contains(CO_Btn_Manager_Last) Then
            'Localiza o último registro
            Localizar(0, CO_Navigate_Last)
        End If
        ' Releasing the local string has no effect on the form state.
        str_name = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        'Imprime o cadastro
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub
    ''' <summary>
    ''' Only a numeric id above zero is marked as default; empty text or 0 does nothing.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        'Define como padrão o registro que está sendo recebido
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                'Altera o registros
                Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit view for the current id, or for 0 when
        ' the text is not numeric.
        Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)))
    End Sub
#End Region

#Region "Definição dos campos do formulário"
    ''' <summary>
    ''' Searches only when the text is a positive number that differs from the id captured on
    ''' GotFocus. For example, focus enters with 7 and the user types 12, so leaving calls
    ''' Localizar(12); leaving with 7 unchanged does nothing. Blank text becomes "0", and other text
    ''' that is not numeric is left as it is.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            'Verifica se tem que chamar o cadastro 
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                'Se for um número efetua a consulta
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then Localizar(Convert.ToDouble(sender.Text))
            Else
                If (sender.Text.ToString.Trim.Length = 0) Then sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Captures the id on entry so LostFocus can tell whether the user changed it.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) 'Para controlar a pesquisa com a pesquisa do LostFocus
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar)
    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        'Verifica se foi teclado F3
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 inside Txt_Id presses the search button without checking whether it is enabled or
            ' visible, unlike the form-level shortcut.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        ' Selects all text on entry, except while a record is being loaded or a shortcut is
        ' handled.
        If ibln_control_search Then sender.SelectAll()
    End Sub
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Only Txt_Descricao is recased on leaving, through Get_First_ToUpper; Txt_Sigla keeps
        ' what was typed.
        If ibln_control_search Then sender.Text = Global.Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
    End Sub
#End Region

#Region "Pesquisar itens de cadastro"
    Private Sub Cbx_Imagem_Key_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem
        ' Custom drawing of the image items is skipped while the flag is False, so it does not run
        ' during Localizar or shortcut handling.
        If ibln_control_search Then ComboBox_DrawItem(sender, e, Igl_Sinaleira)
    End Sub

    ''' <summary>
    ''' Loads a record by id, or moves by Navigate_Type, reading from the view when one exists and
    ''' otherwise from the table. A return of 1 stores the loaded id, 0 resets an enabled Txt_Id to
    ''' 0 and focuses it, and any negative return skips the toolbar update.
    ''' </summary>
    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")
        Dim intReturn As Integer = -1

        ' Turned off so the focus and text events raised while Search fills the controls do not
        ' start a second search through Txt_Id_LostFocus.
        ibln_control_search = False

        'Efetua a pesquisa no formulario
        intReturn = Search(Me, _
                            ICtrl_Fields_Control_Search, _
                            IIf((istr_View_Name.Trim.Length = 0), istr_Table_Name, istr_View_Name), _
                            Id, _
                            istr_Criterion_Owner, _
                            Navigate_Type, _
                            "", _
                            False)

        'Verifica qual o retorno da pesquisa
        If intReturn > -1 Then
            ' After a match the stored id is read back from Txt_Id, so navigation updates it to
            ' the record actually shown.
            If intReturn = 1 Then
                'O registro foi encontrado
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf intReturn = 0 Then
                'Se não achou nada no cadastro seta para novo cadastro
                If Txt_Id.Enabled Then
                    ' The integer 0 is assigned to Text, which shows "0", so the form is ready for
                    ' a new entry.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            'Arruma os botões de acordo
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Applied after every search, so Txt_Id stays locked whenever an owner criterion is set,
        ' whatever state the earlier calls left it in.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ' Restored last, so user focus changes after loading run their normal handlers again.
        ibln_control_search = True
    End Sub
#End Region
End Class
