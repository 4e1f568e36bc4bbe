' A Windows Forms screen that lets the user look up, create, save, reactivate, delete, print and
' mark as default records of one table. It builds that table's name from the form's own name and
' also looks for a matching "vw_" view, which is then used for reads. A calling form can pass an
' owner criterion, an id to load once the form has loaded, and the name of one of its own methods
' to call when this form closes. Every action runs through a toolbar button, and keyboard
' shortcuts only click those buttons. The ibln_control_search flag is shared by all handlers: it
' is cleared while shortcuts run and while Localizar fills the fields, so that focus events fired
' during a load start no new lookup.
Imports Falcon_Sup.Mod_Head
Partial Public Class Frm_Cadastro_Tipo_Material_Barramento
    ''' <summary>
    ''' Empty when the form is opened on its own; when set, it is passed to every search and the Id
    ''' box is kept disabled.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the id passed in by the caller until Load uses it, then the id of the last record
    ''' found or the value the Id box held when it got focus; Txt_Id_LostFocus compares against it
    ''' to decide whether to reload.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Starts True so the focus handlers act; Localizar and the shortcut handlers set it to False
    ''' while they work and back to True at the end.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, called by CallByName when this form closes, with this
    ''' form as its only argument.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Built once in the constructor and passed to every Mod_Query.Search call in Localizar.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Control() = Nothing

    Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        'Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        'Adicione qualquer inicialização após a chamada InitializeComponent().
        'Inicializa identificação da tabela padrão
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Backticks are stripped before the prefix is added, so a table name of `abc` gives the
        ' view name `vw_abc`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' When no such view exists the name is cleared, and every later read tests Trim.Length = 0
        ' to fall back to the table itself.
        If Not (Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "")) Then
            istr_View_Name = String.Empty
        End If

        'Verifica se esta tela é chamada por outro form e preenche os campos
        If Not IsNothing(Parameters_Forms) Then
            ' Nothing becomes an empty string so the later .Trim checks on these fields cannot
            ' fail on a null value.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            'Verifica o parametro do ID, isto é quando este ID deve permanecer
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Carrega os campos que receberão as pesquisas antes do Load, que pode chamar Localizar
        Initialize_Controls()
    End Sub

    ''' <summary>
    ''' Picks the view when one was found and the table otherwise, without backticks, so it must run
    ''' after the view check in the constructor.
    ''' </summary>
    Private Sub Initialize_Controls()
        ICtrl_Fields_Control_Search = _
            Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

#Region "New Load"
    ''' <summary>
    ''' Runs after the constructor, so the id and owner criterion from the parameters are already
    ''' set here.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Material_Barramento_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not IsNothing(Me.Owner) Then
            'Atribui o Icon do form chamador
            Me.Icon = Me.Owner.Icon

            ' Only owners whose name contains the list prefix cause repositioning; the form is
            ' centred on the owner and then moved 30 pixels down.
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                'Faz o reposicionamento da tela 
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' Standalone use applies the default toolbar rule; an owner-bound screen instead locks the
        ' Id box so the user cannot switch to a record outside the owner's criterion.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        'Carrega os dados caso o Id esteja preenchido
        If idbl_Ctrl_Ids > 0 Then
            ' Loads the id given by the caller with broad navigation; the call waits until Load
            ' because the controls must exist first.
            Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub
#End Region

#Region "New Form Closed"
    ''' <summary>
    ''' Runs after FormClosing has already notified the owner; the owner is brought forward before
    ''' this instance is disposed.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Material_Barramento_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not IsNothing(Me.Owner) Then
            Me.Owner.BringToFront()
        End If

        Me.Dispose()
    End Sub
#End Region

#Region "FormClosing"
    ''' <summary>
    ''' The callback runs before FormClosed, while this form and its fields still exist. CallByName
    ''' is late-bound, so the owner must have a method with this name that takes one argument, or
    ''' the call fails at run time.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Material_Barramento_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not IsNothing(Me.Owner) Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub
#End Region

#Region "KEY UP"
    ''' <summary>
    ''' Ctrl+arrow keys click the first, previous, next and last navigation buttons, and Ctrl+F3
    ''' clicks Localizar. This runs only for Ctrl without Alt or Shift, and the arrow keys check
    ''' Enabled only, while F3 also checks Visible.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Material_Barramento_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        'Mapeia os botões de correção de interface
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                'Processa somente a combinação de atalhos definidos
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
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub
#End Region

#Region "KEY DOWN"
    ''' <summary>
    ''' Mapeamento de teclas de atalho
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Frm_Cadastro_Tipo_Material_Barramento_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' The search flag is off for the whole Select and turned back on afterwards, so focus
        ' changes caused by the clicked button do not start an Id lookup.
        If e.Control Then
            'Desliga a pesquisa automática do campo para evitar transtornos ao carregar um novo registro
            ibln_control_search = False
            'Processa somente a combinação de atalhos definidos
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are only swallowed and do nothing.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                ' Works like Escape below: when Fechar is disabled it starts a new record if
                ' possible, and otherwise it closes the form.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' C, D, G, H, M and O have empty cases, so these keys are neither suppressed nor
                ' acted on.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        Else
            ' Without Ctrl, only plain keys with no Alt or Shift are mapped; any other combination
            ' leaves the flag untouched.
            If Not e.Alt AndAlso Not e.Shift Then
                'Desliga a pesquisa automática do campo para evitar transtornos ao carregar um novo registro
                ibln_control_search = False
                'Processa somente a combinação de atalhos definidos
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    ' F4 and F9 pass through unsuppressed, while F5, F11 and F12 are swallowed
                    ' with no action.
                    Case Keys.F4
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F9
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                        'Em alguns formulários este atalho é utilizado para marcar/desmarcar todos os registros
                    Case Keys.F12
                        e.SuppressKeyPress = True

                    Case Keys.Escape
                        e.SuppressKeyPress = True

                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The flag is turned on before focus moves so that leaving the Id box runs its
                    ' lookup; Enter then acts like Tab, moving forward through tab-stop controls,
                    ' including nested ones, without wrapping.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                End Select
                ' Restored after every key in this branch, whether or not it matched a case.
                ibln_control_search = True
            End If
        End If
    End Sub
#End Region

#Region "Fechar"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
#End Region

#Region "Novo"
    ''' <summary>
    ''' The toolbar rule runs first, so the button's Text is read after it. With the mnemonic
    ''' "&amp;" removed and lowercased, text other than CO_Rule_New sends focus to Sigla; otherwise
    ''' focus goes to the Id box.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        If sender.Text.ToString.ToLower.Replace("&", "") <> Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        Else
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        End If
    End Sub
#End Region

#Region "Salvar"
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim lint_Err_Num As Integer = -1

        ' Non-numeric Id text becomes 0; the string is converted to Double implicitly.
        Dim dbl_Id_Registro As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        ' The result decides the next step: 1 resets the toolbar, and 2 is the case the prompt
        ' below treats as a deactivated record; any other value changes nothing on screen.
        lint_Err_Num = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, dbl_Id_Registro, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If lint_Err_Num = 1 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lint_Err_Num = 2 Then
            'Chama a rotina de reativação
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The prompt defaults to No; reactivation gets a one-element table array and
                ' resets the toolbar only when it returns True.
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, dbl_Id_Registro, "", "") Then
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub
#End Region

#Region "Excluir"
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' Non-numeric Id text sends 0, and the toolbar is reset only when Exclude returns True.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub
#End Region

#Region "Localizar"
    ''' <summary>
    ''' One handler serves five buttons and picks the action from the lowercased button name; the
    ''' Contains checks run in order and the first match wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
        Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim strNameSender As String = sender.Name.ToString.ToLower

        If strNameSender.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf strNameSender.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Non-numeric Id text navigates Next from 0 but Previous from 1, so for "abc" the two
            ' calls receive 0 and 1; First and Last ignore the current id and pass 0.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf strNameSender.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf strNameSender.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf strNameSender.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If
        strNameSender = Nothing
    End Sub
#End Region

#Region "Imprimir"
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints using the table name, not the view, with a fixed 1 as the last argument.
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub
#End Region

#Region "Valor Padrão para o caso de existir um registro padrão para este cadastro"
    ''' <summary>
    ''' Only a numeric id above zero is sent, so "0" or empty text does nothing.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If
    End Sub
#End Region

#Region "Auditoria"
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit for the current id, or for 0 when the
        ' text is not numeric.
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub
#End Region

#Region "ID"
    'http://msdn.microsoft.com/pt-br/library/63c6b7ty.aspx
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        ' Example: on focus the box held 5, so idbl_Ctrl_Ids = 5; typing 7 and leaving loads
        ' record 7, while leaving with 5 unchanged loads nothing. Blank text is reset to "0";
        ' other non-positive text is left as it is.
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> sender.text Then
                    'Carrega o está informado neste campo 
                    Localizar(CDbl(sender.Text))
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.text = "0"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records the value present on entry as the baseline for the LostFocus comparison, and only
    ''' while the flag is on.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Key filtering is handed to Integer_Only with the typed character and Nothing as the
        ' second argument.
        Integer_Only(e.KeyChar, Nothing)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' Unlike the form-level F3, this clicks Localizar without checking whether the button is
        ' enabled or visible.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
#End Region

#Region "Tratamento dos outros campos dentro do Form"
    ''' <summary>
    ''' Text is selected on entry only when the flag is on, so focus set during loading or shortcuts
    ''' leaves the selection alone.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, _
        Txt_Descricao.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only Descricao is handled here, not Sigla; its text is rewritten through Get_First_ToUpper
    ''' on exit, but not while a load is running.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
#End Region

#Region "Query"
    ''' <summary>
    ''' Public entry point used by Load, the navigation buttons and the Id box. It reads from the
    ''' view when one exists and from the table otherwise. Search returns -1 when no search ran, so
    ''' nothing on screen changes except the owner lock below.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim lint_Err_Num As Integer = -1

        ibln_control_search = False

        lint_Err_Num = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        'Se a pesquisa foi executada
        If lint_Err_Num > -1 Then

            ' On 1 the id now shown in Txt_Id becomes the new baseline; on 0 the Id box is reset
            ' to 0 and focused if enabled. The toolbar rule runs for every result above -1.
            If lint_Err_Num = 1 Then
                'Encontrou
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf lint_Err_Num = 0 Then
                'Não Encontrou
                If Txt_Id.Enabled Then
                    ' This runs while the flag is off, so GotFocus neither selects the text nor
                    ' overwrites idbl_Ctrl_Ids.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            'Habilita o botão de exclusão
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        'Verifica se a tela é chamada por outro form e se este form é uma tab
        If istr_Criterion_Owner.Trim.Length > 0 Then
            ' Applied after the toolbar rule, so the Id box ends every search disabled on
            ' owner-bound screens, whatever state it was in before.
            Txt_Id.Enabled = False
        End If

        ' Restored even when the search did not run, so the focus handlers work again once
        ' Localizar returns.
        ibln_control_search = True
    End Sub
#End Region
End Class
