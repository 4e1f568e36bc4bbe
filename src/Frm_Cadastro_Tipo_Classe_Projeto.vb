' Drives a single-record editing form for one database table whose name comes from the form's own
' name. Loading, browsing, saving, deleting, printing and auditing all go through shared library
' routines. The constructor fixes the table name and, if it exists, a view name, and builds the
' list of searchable controls before Load runs. Toolbar buttons, keyboard shortcuts and the Id box
' all funnel record lookup into Localizar. The ibln_control_search flag is shared state that keeps
' focus events raised during programmatic lookups from starting another search.
Imports System.ComponentModel
Partial Public Class Frm_Cadastro_Tipo_Classe_Projeto

#Region "[Class_Declarations]"

    ''' <summary>
    ''' Owner criterion passed in by the caller; when non-empty it is forwarded to every search and
    ''' the Id box stays disabled.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id last known for the Id box: set from the caller's Id, from the box on GotFocus, and after
    ''' a successful lookup. LostFocus compares against it so an unchanged Id does not trigger a new
    ''' search.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gates the focus handlers of the Id and text boxes. Localizar and the form key handlers set
    ''' it False while they run so the focus changes they cause do not start another search or
    ''' reformat text.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, invoked late-bound with this form as argument when the
    ''' form closes; empty means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks, used for save, delete, print, default, audit and search
    ''' calls.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' View name in backticks; cleared in the constructor when no such view exists, and then the
    ''' table is used for searching.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls bound to the searched table or view's fields, built once in Initialize_Controls and
    ''' handed to every search so results can be written into them.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#End Region

#Region "[Class_Constructors]"

    ''' <summary>
    ''' Derives the table name from the form name, with a hypothetical normalized name tipo_x giving
    ''' `tipo_x` and `vw_tipo_x`. It keeps the view only if the check reports it exists and copies
    ''' the caller's exclude-method name and owner criterion, turning Nothing into empty strings. A
    ''' positive Id is stored so Load can open that record, and only in that case is the toolbar set
    ''' up for the owner criterion.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then

            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If

        End If

        ' The search field list is filled on the UI thread, so it is complete before Load runs.
        Initialize_Controls()

    End Sub

#End Region

#Region "[Class_Methods]"

    Private Sub Initialize_Controls()
        ' The view is preferred when one was found; backticks are stripped here, unlike the names
        ' passed to Search and Save.
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

#End Region

#Region "[Class_Form_Events]"

    ''' <summary>
    ''' Inherits the owner's icon, and when the owner's name contains the list-form prefix it
    ''' centres on the owner and moves down 30 pixels. With no owner criterion the toolbar gets its
    ''' default state for the Excluir caption; otherwise only the Id box is disabled. A positive Id
    ''' from the caller is then loaded with broad navigation.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Classe_Projeto_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        If Not Me.Owner Is Nothing Then

            Me.Icon = Me.Owner.Icon

            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        If istr_Criterion_Owner.Trim.Length = 0 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Classe_Projeto_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed

        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If

        ' Disposes the form once closed, so the instance cannot be shown again after closing.
        Me.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Tipo_Classe_Projeto_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Not Me.Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            ' CallByName resolves the method on the owner at run time, so the owner must expose a
            ' public method with this name taking the form as argument.
            CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If

    End Sub

    ''' <summary>
    ''' Ctrl+arrow keys map to first, previous, next and last record, and Ctrl+F3 maps to search. A
    ''' button is clicked only when it is enabled, and the keystroke is suppressed either way.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Classe_Projeto_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyUp

        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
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

    ''' <summary>
    ''' Maps Ctrl letter shortcuts and bare function keys to toolbar buttons, only when each button
    ''' is enabled and visible (the Ctrl+L check uses non-short-circuit And, with the same result).
    ''' The search flag is held False during dispatch and restored to True afterwards. Keys listed
    ''' with no body are left unhandled.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Classe_Projeto_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown

        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A 'Selecionar Tudo
                    e.SuppressKeyPress = True
                Case Keys.N 'Novo Registro
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S 'Salvar o registro
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E 'Excluir Registro 
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L 'Chamar Método de Localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I 'Chamar Método de Impressão
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B 'Voltar para o registro anterior
                    e.SuppressKeyPress = True
                Case Keys.P 'Voltar no padrão
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F 'Fechar
                    e.SuppressKeyPress = True
                    ' When Fechar is disabled, Ctrl+F does not close but starts a new record
                    ' instead, if Novo is available; Escape below behaves the same way.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.C 'Copiar string selecionada
                Case Keys.D 'Desativa o registro do banco de dados
                Case Keys.G 'Pesquisar próxima ocorrência
                Case Keys.H 'Substituição de valor em campo do tipo string
                Case Keys.M 'Formulário para Manutenção
                Case Keys.O 'Formulário de Manutenção Rápida

            End Select
            ibln_control_search = True
        ElseIf Not e.Alt AndAlso Not e.Shift Then
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.F2 'Novo Registro
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.F3 'Chamar Método de Localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.F5 'Recarregar Formulário
                    e.SuppressKeyPress = True
                Case Keys.F6 'Salvar o registro
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.F7 'Chamar Método de Impressão
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.F8 'Excluir Registro 
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.F10 'Voltar no padrão
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F11 'Desativa o registro do banco de dados
                    e.SuppressKeyPress = True
                Case Keys.F12 'Pesquisar próxima ocorrência
                    e.SuppressKeyPress = True
                Case Keys.Escape 'Fechar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.Enter
                    ' The flag is set True before moving focus so the control being left runs its
                    ' LostFocus logic. For the Id box, this means Enter looks up the typed Id.
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                Case Keys.F4 'Fechar Modal de Localização Básica de Cadastro 
                Case Keys.F9 'Formulário de Manutenção Rápida
            End Select
            ibln_control_search = True
        End If

    End Sub

#End Region

#Region "[Tsp_Barra_Opcoes]"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        ' The caption is read after the rule call has run and decides focus. If the caption,
        ' lowercased and without the & accelerator, equals the new-record rule, focus goes to Id;
        ' otherwise it goes to Sigla.
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        If sender.Text.ToString.ToLower.Replace("&", "") = Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        Else
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim iint_Operation As Integer = -1
        ' A non-numeric or empty Id becomes 0. Save receives 0 in that case.
        Dim idbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        iint_Operation = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, idbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' A result of 1 resets the toolbar as after a save. A result of 2 is handled as a
        ' deactivated record, and the user is asked whether to reactivate it, with No as the
        ' default button.
        If iint_Operation = 1 Then

            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf iint_Operation = 2 Then

            If System.Windows.Forms.MessageBox.Show("Este registro está desativado." & vbCrLf & _
                    "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, idbl_Id, "", "") Then
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Deletes using the Id in the box, or 0 when it is not numeric, and resets the toolbar only
    ''' when the exclude call returns True.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler for search and the four navigation buttons, dispatched by whether the lowercased
    ''' button name contains each manager constant, tested in order. Next falls back to Id 0 and
    ''' Previous to Id 1 when the box is not numeric. First and Last ignore the Id and pass 0.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
                Tsp_Barra_Opcoes_Tsb_Primeiro.Click, _
                Tsp_Barra_Opcoes_Tsb_Anterior.Click, _
                Tsp_Barra_Opcoes_Tsb_Proximo.Click, _
                Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim Name_Button As String = sender.Name.ToString.ToLower

        If Name_Button.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            ' Opens the dynamic search over the table with the default search method and the owner
            ' criterion.
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf Name_Button.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf Name_Button.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf Name_Button.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf Name_Button.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If

        Name_Button = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    ''' <summary>
    ''' Marks the current record as default only when the Id is numeric and greater than zero, so an
    ''' empty box or 0 does nothing.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

#End Region

#Region "[Sts_Barra_Situacao]"

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Shows the audit trail for the current Id, or for 0 when the box is not numeric.
        Call Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

#End Region

#Region "[Txt_Id]"

    ''' <summary>
    ''' Searches only when the Id is positive and differs from the value captured on GotFocus. For
    ''' example, entering the box with 5 and leaving with 8 calls Localizar(8), while leaving with 5
    ''' does nothing. An empty box is set to "0", and non-numeric text is left as it is.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Localizar(sender.Text)
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Captures the Id on entry so LostFocus can tell whether it changed, with non-numeric
            ' text counting as 0.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    ''' <summary>
    ''' F3 inside the Id box clicks Localizar directly, without the Enabled and Visible checks the
    ''' form-level handler makes.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

#End Region

#Region "[Other_Fields]"

    ''' <summary>
    ''' Selects all text on entry, but only when focus did not come from a lookup or shortcut that
    ''' cleared the flag.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As EventArgs) _
            Handles Txt_Descricao.GotFocus, _
                    Txt_Sigla.GotFocus

        If ibln_control_search Then
            sender.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Only Descricao is reformatted on leave, through Get_First_ToUpper; Sigla is not.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As EventArgs) _
            Handles Txt_Descricao.LostFocus

        If ibln_control_search Then
            sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If

    End Sub

#End Region

#Region "[Class_Public_Functions]"

    ''' <summary>
    ''' Runs the search against the view when one exists, otherwise against the table, using the
    ''' stored control list and owner criterion. The flag stays False throughout so the Id focus
    ''' change made here cannot recurse into another search.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim iint_Operation As Integer = -1
        ibln_control_search = False

        iint_Operation = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' Results below 0 leave the form and toolbar untouched. A result of 1 records the loaded
        ' Id. A result of 0 resets an editable Id box to 0 and focuses it. Both 0 and 1 reset the
        ' toolbar to its after-search state.
        If iint_Operation > -1 Then

            If iint_Operation = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf iint_Operation = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Re-disables the Id box after every lookup whenever an owner criterion is set, whatever
        ' the toolbar rule did to it.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ' Restores the flag last, after any Focus call above has already fired its events.
        ibln_control_search = True

    End Sub

#End Region

End Class
