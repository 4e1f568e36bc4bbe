' Maintains one database table through a Windows Forms screen whose table name comes from the
' form's own name. The constructor resolves the table and view names, reads optional caller
' parameters (owner criterion, record id to open, callback method name) and collects the field
' controls. Load then sets up the toolbar or locks the id field and opens the requested record.
' Toolbar buttons and keyboard shortcuts both end in the same button clicks, which hand saving,
' deleting, searching, navigating, printing and auditing to the Falcon helper libraries. Localizar
' is the shared lookup path, and ibln_control_search and idbl_Ctrl_Ids keep focus events on Txt_Id
' from starting extra lookups.
Option Explicit On
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Partial Public Class Frm_Cadastro_Pn_Grupo_Estruturas
    ''' <summary>
    ''' When non-empty this criterion is passed to every search, and Load and Localizar keep Txt_Id
    ''' disabled.
    ''' </summary>
    Dim istr_Criterion_Owner As String = String.Empty 'Critério Dono: define agrupamento dos dados
    ''' <summary>
    ''' Holds the id the screen last settled on: set from the caller's Id, captured when Txt_Id
    ''' gains focus, and refreshed after a found record, so Txt_Id_LostFocus can skip a lookup when
    ''' the id did not change.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0 'Controla chave primária
    ''' <summary>
    ''' Cleared while key shortcuts and Localizar run, so focus changes caused by their own work do
    ''' not fire the Txt_Id lookup or the field formatting handlers.
    ''' </summary>
    Dim ibln_control_search As Boolean = True 'Controla a pesquisa qdo muda o foco ou qdo dá um enter na chave primária
    ''' <summary>
    ''' Name of a method on the owner, called through CallByName in FormClosing with this form as
    ''' its only argument; an empty value means no call.
    ''' </summary>
    Dim istr_Method_Exclude_Form_List As String = String.Empty 'Parâmetro que informa ao form chamador qual o nome do método que decrementa a mdichildrem para poder fechar o forms. Funciona apenas para o form com menus.
    ''' <summary>
    ''' Set in the constructor to the normalized form name wrapped in backticks, for example
    ''' "`name`".
    ''' </summary>
    Dim istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Built from the table name without its backticks, so "`abc`" gives "`vw_abc`"; emptied when
    ''' that view is not found.
    ''' </summary>
    Dim istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Filled once by Initialize_Controls and handed to Mod_Query.Search, which loads a record into
    ''' these controls.
    ''' </summary>
    Dim ICtrl_Fields_Control_Search As Control() = Nothing
    '1 Construtor da Classe 
    Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        InitializeComponent()

        'Define qual o nome da tabela do banco baseado no nome do formulário. O nome da tabela sempre será especificado ``
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"

        'Define qual o nome da view do banco baseado no nome da tabela. O nome da view sempre será especificado ``
        istr_View_Name = String.Concat("`vw_", istr_Table_Name.Replace("`", ""), "`")
        ' The view name is kept only when Valid_Table_Exists confirms it; otherwise the field
        ' stays empty.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name) Then
            istr_View_Name = String.Empty
        End If
        'Aqui pode-se controlar alguns parametros de permissão, validações e configurações.
        If Not IsNothing(Parameters_Forms) Then
            ' Nothing is turned into an empty string here, so the later .Trim calls in Load,
            ' FormClosing and Localizar get a string to work on.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive Id is stored, and Load then opens that record with
            ' CO_Navigate_Broad; zero or a negative Id leaves idbl_Ctrl_Ids at 0 and the form
            ' opens empty.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner) 'Ativa as barras de ferramentas mas apenas com alguns botões de procura ativados.
            End If
        End If
        ' Localizar passes ICtrl_Fields_Control_Search to Mod_Query.Search, and Initialize_Controls
        ' is the only place that assigns it, so it runs here on the UI thread before Load.
        Initialize_Controls()
    End Sub
    Private Sub Initialize_Controls()
        ' Uses the bare table name, so "`abc`" is passed as "abc".
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, istr_Table_Name.Replace("`", ""))
    End Sub
    '2 No load
    Private Sub Frm_Cadastro_Pn_Grupo_Estruturas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shows the owner's icon when a caller form exists.
        If Not Owner Is Nothing Then Icon = Owner.Icon

        ' Without an owner criterion, the toolbar gets its default state, with the delete button's
        ' text as the rule. With a criterion, this step only disables Txt_Id and leaves the
        ' toolbar alone.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else 'Indica que é necessário esconder os campos para informar o id, nome pois devem ser informados pelo dono
            Txt_Id.Enabled = False
        End If
        ' Runs after the toolbar setup, so the toolbar rule that Localizar applies is the last
        ' one.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub
    Private Sub Frm_Cadastro_Pn_Grupo_Estruturas_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not Owner Is Nothing Then Owner.BringToFront()
        ' Disposed on FormClosed, which comes after FormClosing, so the owner's callback still
        ' receives a live form.
        Me.Dispose()
    End Sub
    Private Sub Frm_Cadastro_Pn_Grupo_Estruturas_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Tells the owner this child is closing by calling the method whose name it supplied.
        If Not Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub
    Private Sub Frm_Cadastro_Pn_Grupo_Estruturas_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Only Ctrl without Alt or Shift counts. Each navigation shortcut clicks its button only
        ' when that button is enabled, so a disabled button also blocks its shortcut.
        If e.Control = True Then
            If e.Alt = False And e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Maps Ctrl shortcuts and plain function keys onto toolbar clicks. The search flag is off
    ''' around each click, so focus moves made by a button's handler do not fire the Txt_Id lookup.
    ''' </summary>
    Private Sub Frm_Cadastro_Pn_Grupo_Estruturas_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed without any action.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Like Escape, Ctrl+F closes when Fechar is enabled; otherwise it clicks Novo,
                    ' whose handler decides the next state from the button text.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys match but neither act nor set SuppressKeyPress, so the focused
                ' control still receives them.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        Else
            ' Plain keys only; any Alt or Shift combination passes through untouched.
            If e.Alt = False And e.Shift = False Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        'Para poder sempre usar o botão fechar é necessário clicar no menu
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then 'Não Exige para fechar (Deixando o botão visível)
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else 'True Sempre está Visible
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The flag is set back before SelectNextControl, so leaving Txt_Id with Enter
                    ' runs its LostFocus lookup. The arguments move forward through tab stops,
                    ' include nested controls and do not wrap.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        SelectNextControl(Me.ActiveControl, True, True, True, False)
                    ' F4 and F9 match but are not suppressed.
                    Case Keys.F4
                    Case Keys.F9
                End Select
                ' Restored after every handled key, so focus-driven lookups resume.
                ibln_control_search = True
            End If
        End If
    End Sub
#Region "Menu Principal"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The rule runs first, so the text compared next is whatever text the rule left on the
        ' button.
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)
        ' The text is lowercased and "&" is stripped, so "&X" compares as "x". A match focuses
        ' Txt_Id, and any other text focuses Txt_Sigla, each only when enabled.
        If sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then 'Caso seja um botão novo o campo ficará habilitado
            If Txt_Id.Enabled = True Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled = True Then Txt_Sigla.Focus()
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        'Retorno: -1 - Erro; 0 - Sucesso Inclusão; 1 - Registro Já Existe; 2 - Registro Desativo; 3 - Sucesso Alteração; 4 - Não Houve mudanças 
        Dim ret_Function As Integer = -1
        ' Non-numeric id text, such as an empty box, is saved with id 0.
        Dim Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        ret_Function = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, Id)
        ' Only code 1 resets the toolbar here. Code 2 asks first, with No as the default button,
        ' and every other code leaves the form as Save left it.
        If ret_Function = 1 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        ElseIf ret_Function = 2 AndAlso MessageBox.Show("Este registro está desativado." & vbCrLf & _
                                                        "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, _
                                                        MessageBoxIcon.Question, _
                                                        MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            ' Reactivation takes an array of table names, and the toolbar is reset only when it
            ' returns True.
            If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, Id) Then Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        End If
    End Sub
    ''' <summary>
    ''' The id falls back to 0 when the text is not numeric, and the toolbar is reset only when
    ''' Exclude returns True.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        'Antes de fornecer a opção de excluir deve-se verificar se deixa-se inativar os dados
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) Then Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
    End Sub
    ''' <summary>
    ''' Five buttons share this handler. It picks the action by testing the lowercased control name
    ''' against each constant in turn, and the first substring that matches wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim btn_Name As String = sender.Name.ToString.ToLower 'Verifica qual o nome do botão que está chamando o procedimento
        If btn_Name.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf btn_Name.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' With non-numeric id text, Next starts from 0 and Previous from 1.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)
        ElseIf btn_Name.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)
        ElseIf btn_Name.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last ignore the current id and always pass 0.
            Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf btn_Name.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        btn_Name = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Passes the form and table name to the report module for printing.
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a positive numeric id is marked as default; "0" or non-numeric text does nothing.
        If IsNumeric(Txt_Id.Text) = True AndAlso CDbl(Txt_Id.Text) > 0 Then Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Txt_Id.Text)
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit view for the current id, or for 0 when the text is not numeric.
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub
#End Region
#Region "Propriedades dos Fields"
    ''' <summary>
    ''' Searches only when the text is a positive number that differs from the id captured on focus.
    ''' For example, entering with "5" and leaving with "5" does nothing, while leaving with "7"
    ''' calls Localizar(7) with the "Geral" type. Blank text becomes "0".
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then Localizar(sender.Text)
            Else
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
            ' Captures the baseline that Txt_Id_LostFocus compares against, with 0 for non-numeric
            ' text.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar)
    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the id box clicks Localizar straight away, without the Enabled and Visible
        ' checks the form-level shortcut makes.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Both fields select their whole text on focus, unless a shortcut or lookup is running.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search = True Then sender.SelectAll()
    End Sub
    ''' <summary>
    ''' Only Txt_Descricao is reformatted by Get_First_ToUpper when it loses focus.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search = True Then sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString)
    End Sub
#End Region
#Region "Funções"
    ''' <summary>
    ''' Loads a record by id, or by position for the navigation types, through Mod_Query.Search.
    ''' Callers that omit Navigate_Type get "Geral".
    ''' </summary>
    Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "Geral")
        'Retorno: -1-Erro 0-Não Encontrado 1:Encontrado 2: Desativo
        Dim ret_Function As Integer = -1
        ' Off while Search fills the controls, so the Txt_Id focus and text handlers do not start
        ' another lookup.
        ibln_control_search = False
        ret_Function = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, istr_Table_Name, Id, istr_Criterion_Owner, Navigate_Type)
        If ret_Function > -1 Then
            ' The baseline is read back from Txt_Id after Search has filled it, so it holds the id
            ' actually loaded, not the one requested.
            If ret_Function = 1 Then 'Encontrado
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0) 'Variável visual. Ela define qual foi o último código consulta.
            ElseIf ret_Function = 0 Then 'Não encontrado 
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            ' Any result except -1 resets the toolbar with the search button's rule; an error
            ' leaves it unchanged.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If
        ' Comes after the toolbar rule and whatever the result, so a form tied to an owner
        ' criterion always ends a lookup with Txt_Id disabled.
        If istr_Criterion_Owner.Trim <> "" Then Txt_Id.Enabled = False
        ibln_control_search = True
    End Sub
#End Region


End Class
