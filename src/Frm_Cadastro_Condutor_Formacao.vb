' Edits a single row of a database table from a Windows form driven by a toolbar. The constructor
' takes the table name from the form's own name, switches to a vw_ view when one exists, gathers
' the bound field controls and reads the optional id, owner restriction and close callback passed
' in Call_Forms. Load shows the requested record through Localizar, which also serves the
' navigation buttons and ids typed into Txt_Id. Shortcuts only press toolbar buttons, and
' ibln_control_search is switched off whenever code moves focus, so focus handlers do not trigger
' extra lookups.
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic
Imports Falcon_Rel
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Partial Public Class Frm_Cadastro_Condutor_Formacao
    ''' <summary>
    ''' Restriction text from Call_Forms, blank when the form was opened without parameters. When it
    ''' is set it goes into every search and keeps Txt_Id disabled.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id loaded last, or the id in Txt_Id when the user entered the box. Txt_Id_LostFocus compares
    ''' the box against it to avoid searching twice for the same id.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' While False, the focus handlers of Txt_Id and the text fields do nothing. Key handlers and
    ''' Localizar clear it around button presses and focus moves, then set it back to True.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Owner-form method name that CallByName invokes during FormClosing. Blank means no callback.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks, used by save, delete, print, audit and default-record
    ''' calls.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' vw_ view name wrapped in backticks, or blank when no such view exists. Searches and field
    ''' mapping use it in place of the table when set.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Control list from Get_Fields_Control for the chosen table or view. Localizar passes it to
    ''' Search so a found row can fill the fields.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    ''' <summary>
    ''' Parameters_Forms may be Nothing, which leaves the form without a restriction, a callback or
    ''' a record to load.
    ''' </summary>
    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)
        '
        ' Get object form structure to edit
        '
        InitializeComponent()
        '
        ' TabelaBase padrão ou View
        '
        istr_Table_Name = "`" + Mod_Head.Normalize_Table_Name(Name.ToString()) + "`"
        ' A table name X becomes `vw_X`: the backticks are removed from `X` and the prefix is
        ' wrapped in new backticks.
        istr_View_Name = "`vw_" + istr_Table_Name.Replace("`", "") + "`"
        ' A missing view blanks the name, and a blank view name later means the base table is used
        ' instead.
        If Not Valid_Table_Exists(istr_View_Name) Then
            istr_View_Name = String.Empty
        End If
        '
        ' Assign Values
        '
        If Not IsNothing(Parameters_Forms) Then
            '
            ' Objeto utilizado para excluir reabrir a tela após fechada
            '
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            '
            ' Restrição ou criterios a ser acessada por exemplo Filial = 1
            '
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            '
            ' Carregar a chave
            '
            If Parameters_Forms.Id > 0 Then
                ' Only ids above 0 are stored, and Load looks them up. Any other id leaves the
                ' form empty.
                idbl_Ctrl_Ids = Parameters_Forms.Id
                ' The toolbar is set up for the restriction only when a record id was supplied.
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        '
        ' Fills ICtrl_Fields_Control_Search before the constructor returns. Localizar reads this
        ' field list.
        '
        Initialize_Controls()
    End Sub
    ''' <summary>
    ''' Needs istr_Table_Name and istr_View_Name already set. It uses the view when present and
    ''' otherwise the table, without backticks, for Get_Fields_Control.
    ''' </summary>
    Private Sub Initialize_Controls()
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")))
    End Sub
    ''' <summary>
    ''' Runs after the constructor, so the field list and the starting id exist when Localizar is
    ''' called here.
    ''' </summary>
    Private Sub Frm_Cadastro_Condutor_Formacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '
        ' Ajusta forma a ser apresentada
        '
        If Not Owner Is Nothing Then
            Me.Icon = Owner.Icon
            ' When the owner's name contains the list prefix, the form is centred on the owner and
            ' then shifted 30 pixels down.
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Owner)
                Me.Top = Me.Top + 30
            End If
        End If
        '
        ' Ajusta aspecto de segurança da tela bloqueando itens
        '
        If istr_Criterion_Owner.Trim().Length = 0 Then
            ' Without a restriction the toolbar receives the reset used after a delete. With a
            ' restriction the id box is disabled, so the user cannot type a different id.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If
        '
        ' Localiza o registro recebido
        '
        If idbl_Ctrl_Ids > 0 Then
            ' The received id is looked up with CO_Navigate_Broad as its navigation mode.
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If

    End Sub
    Private Sub Frm_Cadastro_Condutor_Formacao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Owner Is Nothing Then
            Owner.BringToFront()
        End If
        ' Disposes the form immediately after it closes, so this instance cannot be reopened.
        Dispose()
    End Sub
    ''' <summary>
    ''' Runs before FormClosed disposes the form and calls the named owner method late-bound, with
    ''' this form as the single argument. The method must exist on the owner with one parameter, or
    ''' the call fails at run time.
    ''' </summary>
    Private Sub Frm_Cadastro_Condutor_Formacao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        '
        ' Reativa chamada da tela de listagem
        '
        If Not Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim().Length > 0 Then
                CallByName(Owner, istr_Method_Exclude_Form_List, vbMethod, Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' On key release, Ctrl plus an arrow key with no Alt or Shift presses First, Previous, Next or
    ''' Last if that button is enabled. Ctrl+F3 opens the search.
    ''' </summary>
    Private Sub Frm_Cadastro_Condutor_Formacao_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        'nvgt ctrl seta acima
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        'nvgt ctrl seta esquerda
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        'nvgt ctrl seta direita
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        'nvgt ctrl seta abaixo
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        'nvgt ctrl f3
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Turns Ctrl shortcuts and unmodified function keys into toolbar clicks, each only when the
    ''' button is enabled and visible. Ctrl+A is suppressed with no action, and the listed letters
    ''' with empty bodies are ignored.
    ''' </summary>
    Private Sub Frm_Cadastro_Condutor_Formacao_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.Control Then
            ' Switched off so focus moves caused by a clicked button do not run the Txt_Id lookup
            ' or field formatting. It is switched back on after the Select.
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True
                    'crtl a
                Case Keys.N
                    e.SuppressKeyPress = True
                    'crtl n
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    'crtl s
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    'crtl e
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    'nvgt ctrl l
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True
                    'nvgt ctrl i
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                    'nvgt ctrl b
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                Case Keys.P
                    e.SuppressKeyPress = True
                    'nvgt ctrl p
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                ' If the close button is disabled, Ctrl+F triggers New instead of closing. Escape
                ' below behaves the same way.
                Case Keys.F
                    e.SuppressKeyPress = True
                    'nvgt ctrl f
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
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
        Else
            'Help caso não tenha ajuda local entrar no Help Geral
            If Not e.Alt Then
                ' Reached only when no Ctrl, Alt or Shift is held.
                If Not e.Shift Then
                    ibln_control_search = False
                    Select Case e.KeyCode
                        Case Keys.F2
                            e.SuppressKeyPress = True
                            'nvgt F2
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Case Keys.F3
                            e.SuppressKeyPress = True
                            'nvgt F3
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        Case Keys.F5
                            e.SuppressKeyPress = True
                            'nvgt F5
                        Case Keys.F6
                            e.SuppressKeyPress = True
                            'nvgt F6
                            If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        Case Keys.F7
                            e.SuppressKeyPress = True
                            'nvgt F7
                            If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        Case Keys.F8
                            e.SuppressKeyPress = True
                            'nvgt F8
                            If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        Case Keys.F11
                            e.SuppressKeyPress = True
                            'nvgt F11
                        Case Keys.F12
                            e.SuppressKeyPress = True
                            'nvgt F12
                        Case Keys.Escape
                            e.SuppressKeyPress = True
                            'nvgt Escape
                            If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                                If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            Else
                                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                            End If
                        ' The flag is restored before moving focus, so pressing Enter in Txt_Id
                        ' runs its lookup on leaving. Focus advances in tab order and does not
                        ' wrap after the last control.
                        Case Keys.Enter
                            ibln_control_search = True
                            e.SuppressKeyPress = True
                            'nvgt Enter
                            SelectNextControl(ActiveControl, True, True, True, False)
                        Case Keys.F4

                        Case Keys.F9

                        Case Keys.F10

                    End Select
                    ibln_control_search = True
                End If
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Puts the toolbar in its New state. Focus goes to Txt_Id when the clicked item's text, in
    ''' lower case without the &amp; mnemonic, equals CO_Rule_New, and to Txt_Sigla otherwise.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        '
        ' Reset botões
        '
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)
        '
        ' Retira objeto em edição
        '
        If Not sender.Text.ToString().ToLower().Replace("&", "") = CO_Rule_New Then
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
    End Sub
    ''' <summary>
    ''' The id sent to Save comes from Txt_Id, or is 0 for non-numeric text. For example, "30" gives
    ''' 30 and "abc" gives 0.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        '
        ' Ajustar aplicar os campos edit
        '
        Dim Reactive_Registration As Integer = -1
        '
        ' Check fields required and save values
        '
        Dim Ctrl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.text, 0)

        ' A result of 1 puts the toolbar in its saved state. A result of 2 offers to reactivate a
        ' deactivated record, defaulting to No. Other results change nothing on the form.
        Reactive_Registration = Mod_Query.Save(Me, istr_Table_Name, Ctrl_Id)
        '
        ' Atualiza chave do objeto
        '
        If Reactive_Registration = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
        ElseIf Reactive_Registration = 2 Then
            If MessageBox.Show("Este registro está desativado." + vbNewLine + "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Save_Reactivate receives the table names as an array, and the toolbar changes
                ' only if it returns True.
                If Save_Reactivate({istr_Table_Name}, Ctrl_Id) Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sends 0 when the id text is not numeric, and resets the toolbar only if Exclude returns
    ''' True.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        '
        ' Ajustar rotina de exclusão
        '
        If Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
    End Sub
    ''' <summary>
    ''' Shared by search and the four navigation buttons. The lowercased Name of the clicked item is
    ''' checked for these substrings in order, and the first match decides the action.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
        Tsp_Barra_Opcoes_Tsb_Primeiro.Click, _
        Tsp_Barra_Opcoes_Tsb_Anterior.Click, _
        Tsp_Barra_Opcoes_Tsb_Proximo.Click, _
        Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim Ctl_Name As String = sender.Name.ToString().ToLower()
        If Ctl_Name.Contains(CO_Btn_Manager_Search) Then
            Clas_Pesquisa.Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf Ctl_Name.Contains(CO_Btn_Manager_Next) Then
            ' Next begins at the current id, or at 0 when the box is not numeric.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf Ctl_Name.Contains(CO_Btn_Manager_Previous) Then
            ' Previous uses 1 as its fallback for a non-numeric box, unlike Next.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf Ctl_Name.Contains(CO_Btn_Manager_First) Then
            ' First and Last pass 0 and do not use the current id.
            Localizar(0, CO_Navigate_First)
        ElseIf Ctl_Name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If
        Ctl_Name = Nothing
    End Sub
    ''' <summary>
    ''' The report call is given the form and the table name; no record id is passed.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        '
        ' Print report load dataset default
        '
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub
    ''' <summary>
    ''' Sets the current record as default only for a numeric id above 0. For example, "4" is sent,
    ''' while "0" or a blank box is ignored.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) Then
            If Txt_Id.Text > 0 Then
                Set_Default_Registry(istr_Table_Name, Txt_Id.Text)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shows the DDA data form modally, owned by this form, and this handler waits until it closes.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        Dim objCnfCadastrosFalconDda As Frm_Cadastro_Cnf_DDA_Dados = New Frm_Cadastro_Cnf_DDA_Dados
        objCnfCadastrosFalconDda.ShowDialog(Me)
    End Sub
    ''' <summary>
    ''' A double-click on the status bar opens the audit for the current id, or for 0 when the box
    ''' is not numeric.
    ''' </summary>
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub
    ''' <summary>
    ''' Looks up the record when the box holds a positive number different from the id stored on
    ''' GotFocus. Entering at "3" and leaving at "8" loads 8, while leaving at "3" does nothing. An
    ''' empty box becomes "0".
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = sender.text Then Localizar(sender.Text)
            ElseIf sender.Text.ToString().Trim().Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Skipped when code sets the focus, so the id saved by Localizar survives. When the user
    ''' enters the box, its text is selected and its id is remembered for LostFocus.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        '
        ' Atualiza a chave do objeto
        '
        If ibln_control_search Then
            sender.SelectAll()
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub
    ''' <summary>
    ''' Passes each typed character to Integer_Only before the box takes it.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        '
        ' Somente numeros
        '
        Integer_Only(e.KeyChar)
    End Sub
    ''' <summary>
    ''' Pressing F3 inside the id box presses the search button.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Selects the whole text of Txt_Sigla or Txt_Descricao when the user enters it, but not during
    ''' code-driven focus.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles _
        Txt_Sigla.GotFocus, _
        Txt_Descricao.GotFocus
        '
        ' Seleciona todo o texto
        '
        If ibln_control_search Then sender.SelectAll()
    End Sub
    ''' <summary>
    ''' Only Txt_Descricao is passed through Get_First_ToUpper on leaving; Txt_Sigla is left as
    ''' typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles _
        Txt_Descricao.LostFocus
        '
        ' Proper case nas palavras
        '
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString())
    End Sub
    ''' <summary>
    ''' Runs Search on the view when present, otherwise on the table, with the control list, id,
    ''' owner restriction and navigation mode. The flag stays off for the whole call, so the focus
    ''' moves and field filling it causes skip the focus handlers. After any result, a set
    ''' restriction disables Txt_Id again.
    ''' </summary>
    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")
        '
        ' Localizar objetos
        '
        Dim Return_Search As Integer = -1
        ibln_control_search = False
        Return_Search = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type)
        If Return_Search > -1 Then
            ' A result of 1 keeps the id now shown in Txt_Id. A result of 0 writes 0 into an
            ' enabled id box and focuses it. Both results reset the toolbar, while a negative
            ' result leaves the toolbar alone.
            If Return_Search = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf Return_Search = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            '
            ' Reset de campos sem existência
            '
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If
        '
        ' Ajusta aspecto de segurança da tela bloqueando itens
        '
        If istr_Criterion_Owner.Trim().Length > 0 Then Txt_Id.Enabled = False
        ' Turned back on only at the end, once the search and any focus change are done.
        ibln_control_search = True
    End Sub
End Class
