' A registration form that loads, browses, saves, deletes, prints, audits and marks as default the
' records of one database table, using shared query and toolbar helpers. The constructor builds
' the table name from the form's name and switches searches to a matching vw_ view when one
' exists, then builds the field list that every search fills. Toolbar buttons, keyboard shortcuts
' and the Id box's focus events all lead to Localizar or the shared save and delete calls, and
' each successful action resets the toolbar through the registration rule helper. The
' ibln_control_search flag is cleared while code moves focus, so those focus changes don't start
' another search. When the caller passes an owner criterion, the Id box stays locked, and the
' owner can be called back by name when the form closes.
Partial Public Class Frm_Cadastro_Tipo_Conjunto_Isoladores
    ''' <summary>
    ''' Owner criterion from the caller. When it is non-empty, it is passed to every search and
    ''' keeps Txt_Id disabled.
    ''' </summary>
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Last Id the form knows. It holds the Id passed at creation, then the Id box's value when the
    ''' box gets focus, or the Id of the last record found. Txt_Id_LostFocus compares against it to
    ''' skip a repeat search.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True when focus events may select text, reformat fields or search. Localizar and the key
    ''' handlers clear it while they run.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that is called with this form when it closes. Empty means
    ''' no callback.
    ''' </summary>
    Dim istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backquotes, e.g. a normalized name T becomes `T`.
    ''' </summary>
    Dim istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Name of the vw_ view for the table, or empty when no such view exists. Searches and the
    ''' field list use it in place of the table when it is set.
    ''' </summary>
    Dim istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls that Mod_Query.Search fills. The list is built once by Initialize_Controls.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
    '\\ ############################################################################# Inicialização do Form #############################################################################
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        ' Esta chamada é requerida pelo designer.
        InitializeComponent()
        ' Adicione qualquer inicialização depois da chamada a InitializeComponent().
        istr_Table_Name = "`" + Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) + "`"
        ' The backquotes are stripped before the prefix is added, so `T` becomes `vw_T` and not
        ' `vw_`T``.
        istr_View_Name = "`vw_" + (istr_Table_Name.Replace("`", "")) + "`"
        ' Clearing the name here makes every later check on its length fall back to the table.
        If Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If
        If IsNothing(Parameters_Forms) = False Then
            ' IIf turns Nothing into an empty string, because later code calls Trim on these
            ' fields.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List) = True, "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner) = True, "", Parameters_Forms.Criterion_Owner)
            ' Only a positive Id is kept, and only then is the toolbar set up for the owner
            ' criterion. Load later searches for this Id.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        ' The field list is built on the UI thread, so it is ready before Load searches with it.
        Initialize_Controls()
    End Sub
    Private Sub Initialize_Controls()
        ' The view name is used when present, else the table name, with backquotes removed in both
        ' cases.
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
    Private Sub Frm_Cadastro_Tipo_Conjunto_Isoladores_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form takes the owner's icon. It is centred on the owner and moved 30 pixels down
        ' only when the owner's name contains the list-form prefix.
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) = True Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If
        ' Without an owner criterion, the toolbar starts in the state the helper gives for the
        ' Delete button's caption. With a criterion, the Id cannot be edited.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If
        ' A form opened with an Id shows that record at once, using the broad navigation mode.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub
    Private Sub Frm_Cadastro_Tipo_Conjunto_Isoladores_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Me.Owner IsNot Nothing Then Me.Owner.BringToFront()
        ' The owner is brought to the front first, so it is the window shown after this form goes
        ' away.
        Me.Dispose()
    End Sub
    Private Sub Frm_Cadastro_Tipo_Conjunto_Isoladores_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The callback runs in FormClosing, while this form still exists, and passes the form to
        ' the owner method, which is bound late by name. Nothing is called without an owner or a
        ' method name.
        If Me.Owner IsNot Nothing Then If istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub
    '\\ ############################################################################# Definições de Teclas de Atalho #############################################################################
    Private Sub Frm_Cadastro_Tipo_Conjunto_Isoladores_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        '\\ Ctrl + Alt + Shift (16)
        If e.Control = True Then
            ' Only Ctrl alone counts. Ctrl+Up, Left, Right and Down act as First, Previous, Next
            ' and Last, and Ctrl+F3 opens the search. A disabled button is ignored.
            If e.Alt = False AndAlso e.Shift = False Then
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
        End If
    End Sub
    Private Sub Frm_Cadastro_Tipo_Conjunto_Isoladores_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        '\\Mapeamento do teclado para hotkeys CTRL
        '\\http://msdn.microsoft.com/en-us/library/system.windows.forms.keys.aspx
        '\\Control Ctrl + :
        If e.Control = True Then
            ' The flag is off while a shortcut clicks buttons, so focus moves caused by the click
            ' don't search again.
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed and do nothing. Ctrl+C, D, G, H, M and O are
                ' left unsuppressed, so the controls keep their default handling.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.B ' Executar Relatorio
                    e.SuppressKeyPress = True
                Case Keys.C
                Case Keys.D
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Ctrl+F, like Escape, works two ways. When Close is disabled it clicks New,
                    ' if New is available. Otherwise it closes the form.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.G
                Case Keys.H
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    ' Ctrl+L opens the search, like F3.
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.M
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.O
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
            End Select
            ' The flag is turned back on after any Ctrl key, whether or not a case matched.
            ibln_control_search = True
        ElseIf e.Alt = False AndAlso e.Shift = False Then ' ALT (18) e SHIFT (16)
            ibln_control_search = False
            '\\Verifica as teclas sem modificação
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
                ' F4 and F9 do nothing and are not suppressed. F5, F11 and F12 are swallowed with
                ' no action.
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
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.Enter
                    '\\Aciona a tecla 'tab' sempre que 'enter' é pressionado.
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    Me.SelectNextControl(ActiveControl, True, True, True, False)
            End Select
            ' The flag is restored after every unmodified key, including keys that match no case.
            ibln_control_search = True
        End If
    End Sub
    '\\ ############################################################################# Definições da Barra de Ferramenta #############################################################################
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The helper runs first and may change the caption of the New button. The caption read
        ' afterwards decides focus: the Id box when it matches the New rule, otherwise the Sigla
        ' field.
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        If sender.Text.ToString.ToLower.Replace("&", "") = Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled = True Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled = True Then Txt_Sigla.Focus()
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' Save returns a state code. A value of 1 means the record was saved and the toolbar is
        ' reset. A value of 2 means the record is deactivated and the user is asked to reactivate
        ' it, with No as the default button. Any other value leaves the form as it is.
        Dim Int_State_Save As Integer = -1
        ' A non-numeric Id is saved as 0.
        Dim dbl_Id As Double = IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)
        Int_State_Save = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, dbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        If Int_State_Save = 1 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf Int_State_Save = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Falcon_Dic.Mod_Query.Save_Reactivate({istr_Table_Name}, dbl_Id, "", "") = True Then
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude reports success. A non-numeric Id is sent as 0.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), "", "", True) = True Then Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves five buttons and picks the action by which constant the sender's
        ' lowercase name contains. The first match wins, so the order of the checks matters.
        Dim strbtn As String = sender.Name.ToString.ToLower
        If strbtn.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf strbtn.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next starts from the current Id, or 0 when the box is not numeric. Previous starts
            ' from the current Id, or 1. First and Last ignore the Id.
            Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf strbtn.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf strbtn.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf strbtn.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If
        strbtn = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' The report receives the form, the table name and the value 1.
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) = True Then
            ' A default record is set only for a numeric Id greater than 0.
            If Txt_Id.Text > 0 Then Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
        End If
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' The audit viewer opens for the current Id, or 0 when the box is not numeric.
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), "")
    End Sub
    '\\ ############################################################################# Definições para Localização #############################################################################
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        ' The flag blocks this handler when code moves focus. Otherwise a search runs only for a
        ' positive Id that differs from the one captured on GotFocus. For example, if the box held
        ' 5 on focus and the user typed 8, the form searches for 8, but leaving with 5 does
        ' nothing.
        If ibln_control_search = True Then
            If IIf(IsNumeric(sender.Text) = True, sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> sender.text Then
                    Localizar(sender.Text, "")
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                ' An empty box becomes "0" so later numeric checks see a number.
                sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
            ' The Id at focus time is the baseline for the change check in Txt_Id_LostFocus.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text) = True, sender.Text, 0)
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        '\\Apenas números nas Caixas de Texto...
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, vbNullChar)
    End Sub
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 in the Id box clicks Localizar without checking that the button is enabled or
        ' visible.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    Private Sub Other_Fields_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Only the description field is reformatted when it loses focus. The Sigla field is not.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search = True Then
            sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
    '\\ ############################################################################# Definições de Rotinas com Banco de Dados #############################################################################
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        ' -1 means the search failed. In that case the toolbar is left as it is.
        Dim int_State_Search As Integer = -1
        ' The flag is off while the helper fills fields and while this method moves focus, so the
        ' Id box's focus handlers don't start a nested search.
        ibln_control_search = False
        int_State_Search = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        If int_State_Search > -1 Then
            If int_State_Search = 1 Then
                ' State 1 means a record was found, and its Id becomes the new baseline for the
                ' change check in Txt_Id_LostFocus.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)
            ElseIf int_State_Search = 0 Then
                ' State 0 means nothing was found. The Id box is reset to 0 and focused, but only
                ' when it is editable.
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' The Id box is locked again after every search when an owner criterion applies, because
        ' the search may have enabled it.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ibln_control_search = True
    End Sub
End Class
