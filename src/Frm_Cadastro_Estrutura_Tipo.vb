' Edits the records of one database table whose name comes from the form's own name, and reads
' through a view of the same name with a vw_ prefix when that view exists. The constructor takes
' optional caller parameters: an owner criterion, a starting id and the name of a method to call
' back on the owner when the form closes. It also builds the list of search fields, and Load then
' fetches the starting record through Localizar, which is the single path that loads a record into
' the controls. Toolbar buttons drive new, save, delete, search, navigation, print and
' default-record actions, and keyboard shortcuts click those buttons. The shared flag
' ibln_control_search is turned off while keys are handled or a record loads, so focus events on
' the fields do not start nested lookups or reformat text.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Estrutura_Tipo
#Region "Atributos"
    ''' <summary>
    ''' Criterion supplied by the caller and passed to every search. When it is non-empty, the id
    ''' box is disabled in Load and after each Localizar, so the user cannot type a different id.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded, or the id shown when the id box gained focus. LostFocus
    ''' compares against it so a lookup runs only on a change. A value above zero at Load triggers
    ''' the first lookup.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Guard flag. While it is False, the focus handlers skip select-all, title-casing and id
    ''' lookups. The key handlers and Localizar clear it for their duration and set it back to True
    ''' at the end.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of an owner method called by late binding with this form as its argument when the form
    ''' closes. An empty string means no callback.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks. Writes, deletes, printing and audit always use it, while
    ''' reads may use the view instead.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls bound to columns. Initialize_Controls fills this list once, and it is handed to
    ''' every Mod_Query.Search call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
#End Region

#Region "Construtores"
    ''' <summary>
    ''' Parameters_Forms may be Nothing, in which case the form opens empty with no owner criterion,
    ''' no starting id and no close callback.
    ''' </summary>
    Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        'Adicionado nome da tabela dinamicamente
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Strips the backticks and wraps the name again with a vw_ prefix, so a table name such as
        ' `abc` gives `vw_abc`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' When no such view exists the name is blanked. Every later read tests its length and
        ' falls back to the table.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty

        End If

        'Verifica se foram passados alguns parametros pela classe call-forms
        If Not IsNothing(Parameters_Forms) Then
            ' Caller values that are Nothing become empty strings, so the later Trim.Length checks
            ' on these fields never run against a null reference.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "",
                                                Parameters_Forms.Method_Exclude_Form_List)

            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive id is kept. A zero or negative id leaves idbl_Ctrl_Ids at 0, so Load
            ' does no initial lookup and the toolbar is not set up with the owner criterion.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If

        End If

        ' The search-field list is filled here on the UI thread, so ICtrl_Fields_Control_Search
        ' is set before Load or Localizar uses it.
        Initialize_Controls()

    End Sub
#End Region

#Region "Procedimentos"

#Region "Gerais"
    ''' <summary>
    ''' Uses the view name when one exists and the table name otherwise, both without backticks, so
    ''' the field list matches the source that Localizar reads from.
    ''' </summary>
    Private Sub Initialize_Controls()
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me,
                                                                      IIf(istr_View_Name.Trim.Length() = 0,
                                                                          istr_Table_Name.Replace("`", ""),
                                                                          istr_View_Name.Replace("`", "")))

    End Sub

    ''' <summary>
    ''' Runs after the constructor, so the parameters and the field list are already set when the
    ''' initial Localizar runs.
    ''' </summary>
    Private Sub Frm_Cadastro_Estrutura_Tipo_Load(sender As Object, e As System.EventArgs) _
        Handles MyBase.Load

        'verifica se o Formulário que chamou possui o prefixo que é um form de relação
        If Not IsNothing(Owner) Then
            Me.Icon = Owner.Icon
            ' A form opened from a list form, meaning its owner's name contains the list prefix,
            ' is centered on that owner and then moved 30 pixels down.
            If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Clas_Main.Center_Form_By_Owner(Me, Owner)
                Me.Top = Me.Top + 30
            End If

        End If

        'Desabilita os botões de Salvar e Excluir, habilitando apenas o botão de novo
        If istr_Criterion_Owner.Trim.Length() = 0 Then
            ' Without an owner criterion, the toolbar starts in its default state, using the
            ' delete button's caption as the action. With a criterion, the id box is disabled
            ' instead.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text,
                                                           True)
        Else
            Txt_Id.Enabled = False
        End If

        If idbl_Ctrl_Ids > 0 Then
            ' Loads the caller's record using the broad navigation mode rather than an exact-id
            ' lookup.
            Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub

    ''' <summary>
    ''' Brings the owner back to the front, then disposes this form.
    ''' </summary>
    Private Sub Frm_Cadastro_Estrutura_Tipo_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) _
        Handles MyBase.FormClosed

        If Not IsNothing(Owner) Then
            Owner.BringToFront()

        End If

        MyBase.Dispose()

    End Sub

    ''' <summary>
    ''' The callback runs in FormClosing, before FormClosed disposes the form, so the owner receives
    ''' a live instance. CallByName raises an error at run time if the owner has no public method by
    ''' that name that accepts one argument.
    ''' </summary>
    Private Sub Frm_Cadastro_Estrutura_Tipo_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) _
        Handles MyBase.FormClosing

        If Not (IsNothing(Owner)) Then
            If istr_Method_Exclude_Form_List.Trim.Length() > 0 Then
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key maps to first, previous, next or last, and Ctrl+F3 maps to search.
    ''' This happens only when Alt and Shift are up and the target button is enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Estrutura_Tipo_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        If e.Control Then
            If e.Alt = False AndAlso e.Shift = False Then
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
    ''' Ctrl+N, S, E, L, I, B and P click the new, save, delete, search, print, Bdgd and default
    ''' buttons when they are enabled and visible. Ctrl+A is swallowed with no action. The letters
    ''' C, D, G, H, M and O are matched but neither suppressed nor acted on.
    ''' </summary>
    Private Sub Frm_Cadastro_Estrutura_Tipo_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) _
        Handles Me.KeyDown

        'Verifica se foi pressionada alguma combinação de teclas que não necessitam
        'da permissão do banco de dados
        If e.Control Then

            ' Clearing the flag keeps focus changes caused by a clicked button from firing the id
            ' lookup or the field formatting. It is restored after the Select.
            ibln_control_search = False

            Select Case e.KeyCode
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

                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()

                    End If

                Case Keys.P
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    End If

                Case Keys.F
                    e.SuppressKeyPress = True

                    ' When Close is disabled, Ctrl+F acts as New if New is usable; otherwise it
                    ' closes the form. Escape below follows the same rule.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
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

        Else
            'Verifica se foi pressionada alguma combinação de teclas que não necessitam
            '-da permissão do banco de dados
            If e.Alt = False AndAlso e.Shift = False Then

                ibln_control_search = False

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

                    Case Keys.F10
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                        End If

                    Case Keys.F11
                        e.SuppressKeyPress = True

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

                    Case Keys.Enter
                        ' Enter acts like Tab, moving forward to the next tab stop without
                        ' wrapping past the last one. The flag is set to True first, so the id
                        ' box's LostFocus runs its lookup during the move.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    Case Keys.F4

                    Case Keys.F9

                End Select

                ibln_control_search = True

            End If

        End If

    End Sub

#End Region

#Region "Barra de Ferramentas"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' After the toolbar is reset, focus goes to the id box when the clicked item's caption,
    ''' lowercased and without its &amp; mnemonic, equals CO_Rule_New. Otherwise focus goes to the
    ''' Sigla box, and in each case only if that box is enabled.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As System.Object, e As System.EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        'Habilita os botões de Salvar e Excluir, desabilitando o botão de novo
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)

        If sender.Text.ToString.ToLower.Replace("&", "") <> Clas_Objetos.CO_Rule_New Then
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()

            End If

        Else
            If Txt_Id.Enabled Then
                Txt_Id.Focus()

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As System.Object, e As System.EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        'Inicializando variaveis
        Dim lint_Flag_Query As Integer = -1
        'Carregando valores
        Dim ldbl_Ctrl_Ids As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        ' Non-numeric id text is passed to Save as 0. A result of 1 resets the toolbar, 2 leads to
        ' the reactivation prompt, and any other value leaves the form as it is.
        lint_Flag_Query = Mod_Query.Save(Me, istr_Table_Name, ldbl_Ctrl_Ids)

        If lint_Flag_Query = 1 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)

        ElseIf lint_Flag_Query = 2 Then
            ' The default button is No, so pressing Enter on the prompt does not reactivate the
            ' record.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?",
                               Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                               MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Reactivation takes an array of table names, and only this form's table is
                ' passed. The toolbar is reset only when reactivation returns True.
                If Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, ldbl_Ctrl_Ids) Then
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes,
                                                                   Tsp_Barra_Opcoes_Tsb_Salvar.Text)

                End If

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As System.Object, e As System.EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' The toolbar is reset only when the delete returns True. Otherwise the form keeps its
        ' current data and button state.
        If Mod_Query.Exclude(Me, istr_Table_Name,
                             Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))) Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)

        End If

    End Sub

    ''' <summary>
    ''' One handler serves search and the four navigation buttons. It dispatches on substrings of
    ''' the lowercased control name, and the first matching test wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As System.Object, e As System.EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
        Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim lstr_Names As String = sender.Name.ToString.ToLower

        If lstr_Names.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name,
                                               istr_Criterion_Owner)

        ElseIf lstr_Names.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next and previous start from the id in the box. If the text is not numeric, next
            ' starts from 0 and previous starts from 1.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)),
                      Clas_Objetos.CO_Navigate_Next)

        ElseIf lstr_Names.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)),
                      Clas_Objetos.CO_Navigate_Previous)

        ElseIf lstr_Names.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and last ignore the current id and pass 0, leaving the navigation type to
            ' choose the record.
            Localizar(0, Clas_Objetos.CO_Navigate_First)

        ElseIf lstr_Names.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Clas_Objetos.CO_Navigate_Last)

        End If

        lstr_Names = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As System.Object, e As System.EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        ' Printing always uses the table name, even when reads go through the view.
        mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As System.Object, e As System.EventArgs) _
        Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' Marks the shown record as the default only when the id is numeric and above zero. With 0
        ' or non-numeric text, nothing happens.
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text))

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click

        ' Opens the Frm_Cadastro_Cnf_DDA_Dados form modally with empty and zero arguments, owned
        ' by this form.
        Dim Frm_Cad_Cnf_DDA As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")

        Frm_Cad_Cnf_DDA.ShowDialog(Me)

    End Sub

#End Region

#Region "Barra de Status"
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As System.Object, e As System.EventArgs) _
        Handles Sts_Barra_Situacao.DoubleClick

        ' Shows the audit for the current id, or for id 0 when the box is not numeric.
        Mod_Head.Visualize_Audit(Me, istr_Table_Name,
                                 Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)))

    End Sub

#End Region

#Region "Componentes"

#Region "Id"
    Private Sub Txt_Id_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.LostFocus

        ' Looks up the typed id only when the flag is on, the text is a positive number and it
        ' differs from the remembered id. For example, enter with 5, type 7 and leave:
        ' Localizar(7) runs, while leaving 5 unchanged does nothing. An empty box is reset to 0.
        If ibln_control_search = True Then
            'Verifica se o Ctrophle IDS foi modificada do anterior, caso afirmativo realiza uma pesquisa
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then
                    Localizar(Convert.ToDouble(sender.Text))

                End If

            ElseIf sender.Text.ToString.Trim.Length() = 0 Then
                sender.Text = "0"

            End If

        End If

    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus

        ' Remembers the id on entry so LostFocus can tell whether it changed. This is skipped
        ' while the flag is off, for example when Localizar moves focus here.
        If ibln_control_search = True Then
            sender.SelectAll()

            idbl_Ctrl_Ids =
                Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))

        End If

    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Each typed character in the id box is passed through Integer_Only before the box accepts
        ' it.
        Integer_Only(e.KeyChar)

    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown

        ' F3 inside the id box clicks search directly, without the Enabled and Visible checks that
        ' the form-level F3 makes.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

        End If

    End Sub

#End Region

#Region "Outros Campos"
    Private Sub Other_Fields_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Sigla.GotFocus,
        Txt_Descricao.GotFocus

        ' Selects all text on entry to Sigla or Descricao, except while the flag is off.
        If ibln_control_search = True Then
            sender.SelectAll()

        End If

    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Descricao.LostFocus

        ' Only Descricao is handled on leave, so Sigla keeps the text as typed.
        If ibln_control_search = True Then
            'Formatando para que a primeira letra de cada palavra seja maiúscula
            sender.Text = Get_First_ToUpper(sender.Text.ToString())

        End If

    End Sub

#End Region

#End Region

    ''' <summary>
    ''' Fills the controls in ICtrl_Fields_Control_Search from the view if one exists, otherwise
    ''' from the table, using the given id, the owner criterion and the navigation type. The id box
    ''' lookup passes an empty navigation type. The flag stays off throughout, so the focus changes
    ''' made here neither select all nor start a nested lookup.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim lint_Count_Record As Integer = -1

        'Desabilitando a pesquisa automática
        ibln_control_search = False

        'Capturando enumerável de acordo com a quantidade total existente de campos dentro do form
        lint_Count_Record = Mod_Query.Search(Me, ICtrl_Fields_Control_Search,
                                             IIf(istr_View_Name.Trim.Length() = 0, istr_Table_Name, istr_View_Name),
                                             Id, istr_Criterion_Owner, Navigate_Type)

        ' Search returns a count. A value of 1 remembers the loaded id for later change checks, 0
        ' resets the id box to 0 and focuses it if enabled, and a negative value skips the toolbar
        ' reset.
        If lint_Count_Record > -1 Then
            If lint_Count_Record = 1 Then
                'se o valor já existir na tabela
                idbl_Ctrl_Ids =
                    Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text),
                                     Txt_Id.Text, 0))

            ElseIf lint_Count_Record = 0 Then
                'Nenhum registro com os parametros informados foi encontrado
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()

                End If

            End If

            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)

        End If

        ' Disables the id box again after each load when an owner criterion is set, matching the
        ' state that Load gives it.
        If istr_Criterion_Owner.Trim.Length() > 0 Then
            Txt_Id.Enabled = False

        End If

        'Habilitando a pesquisa automática
        ibln_control_search = True

    End Sub

#End Region

End Class
