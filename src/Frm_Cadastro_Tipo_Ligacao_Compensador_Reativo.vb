' A Windows Forms maintenance screen for one table, whose name comes from the form's own name. It
' reads through a matching "vw_" view when that view exists and through the table otherwise.
' Toolbar buttons and keyboard shortcuts start the save, delete, search, navigate, print, default
' and audit actions, each passed to Falcon_Dic, Falcon_Sup or Falcon_Rel routines. The constructor
' must build the searchable control array before Load can call Localizar. The flag
' ibln_control_search and the field idbl_Ctrl_Ids are shared by the shortcut handlers, the Txt_Id
' focus handlers and Localizar, so leaving Txt_Id only searches when the user typed a different Id
' and no other action is running.
Imports System.Threading
Partial Public Class Frm_Cadastro_Tipo_Ligacao_Compensador_Reativo
    ''' <summary>
    ''' Variável que controla a pesquisa de campos
    ''' </summary>
    Dim ibln_control_search As Boolean = True

    ''' <summary>
    ''' Filter supplied by the caller form. When it is not empty, Txt_Id is locked and the value is
    ''' passed to every search; empty means the form runs on its own.
    ''' </summary>
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Name of a method on the Owner form that FormClosing calls through CallByName, passing this
    ''' form. Empty skips the call.
    ''' </summary>
    Dim istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Table name wrapped in backquotes, set in the constructor. Save, delete, print, set-default
    ''' and audit always use the table, never the view.
    ''' </summary>
    Dim istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backquoted view name, reset to empty when the view does not exist. Initialize_Controls and
    ''' Localizar fall back to the table while it is empty.
    ''' </summary>
    Dim istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Id of the record currently loaded. It is set from the caller's Id, on Txt_Id GotFocus and
    ''' after Localizar finds a record. Txt_Id LostFocus compares against it so the same record is
    ''' not loaded again.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0
 
    '''<summary>Array com todos os campos que terão o found</summary>
    Dim ICtrl_Fields_Control_Search As System.Windows.Forms.Control() = Nothing

    ''' <summary>
    ''' Parameters_Forms may be Nothing, and then the form opens with no filter, no owner callback
    ''' and no preset record.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        ' Esta chamada é exigida pelo Windows Form Designer.
        Me.InitializeComponent()

        ' For example, if Normalize_Table_Name returns abc, this gives `abc`, and the next line
        ' gives `vw_abc`.
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' The backquotes are removed before adding the prefix, so the result has a single pair
        ' around the whole name.
        istr_View_Name = "`" & "vw_" & istr_Table_Name.Replace("`", "") & "`"

        '''Verifica se existe a view, se não existir deixa em branco a falcon_view
        If Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then
            ' Nothing becomes an empty string, so the later Trim.Length checks never run on a null
            ' value.
            istr_Method_Exclude_Form_List = _
                IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id is kept, and Load then loads that record. The toolbar criterion
            ' rule is applied only in this branch, so a caller that sets a criterion with Id 0
            ' gets a locked Txt_Id but the default toolbar.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id

                Call Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        '''É importante para o fechar form principal fechar os forms filhos, pois quando ocorre um centerform pela análise
        '''o qual utiliza o owner do form para centralizar caso o form pai esteja grande, e o form filha utilizar pouco espaço
        '''a posição inicial será o canto superior direito do Owner.
        '''Como ao fechar o filho, o focus ser passado para o owner, passo a utilizar close para fechar os filhos e 
        '''no form closing chamo um rotina para fechar os forms filhos do modo correto

        '''<remarks>
        ''' Está sem owner forçado, pois estou satisfeito com o comportamento atual
        ''' Opção:Deixar a bw_global sempre passar o focus para o owner, isso me garante que não deixo form por traz
        '''</remarks>

        ' Localizar passes ICtrl_Fields_Control_Search to Search, so it is assigned here, on the
        ' UI thread, before Load runs.
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()
        ' The field list is built from the view when it exists, else from the table, with
        ' backquotes removed. This is the same source Localizar searches, so the controls match
        ' the columns the search returns.
        Me.ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, Me.istr_Table_Name.Replace("`", ""), Me.istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    #Region "Rotina de Load e Close do Form"
    Private Sub Frm_Cadastro_Tipo_Ligacao_Compensador_Reativo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Without an Owner the form keeps its own icon and default position.
        If Not Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon

            ' Centering happens only when the owner's name contains the list-form prefix. The form
            ' is then moved 30 pixels down from the centered position.
            If Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                Call Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' With no criterion owner, the toolbar gets the same default rule the delete handler
        ' applies after a successful delete, keyed by the delete button's text. With a criterion
        ' owner, the toolbar is left as the constructor set it and only Txt_Id is locked.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False
        End If

        If Me.idbl_Ctrl_Ids > 0 Then
            ' Loads the preset record passed by the caller, using broad navigation instead of
            ' first, last, next or previous.
            Localizar(Me.idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Ligacao_Compensador_Reativo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' FormClosed runs after FormClosing, so the owner callback has already run before the
        ' owner is raised and this form is disposed.
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If

        Me.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Tipo_Ligacao_Compensador_Reativo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not Me.Owner Is Nothing Then
            ' The owner's method is called with this form before it closes. CallByName raises an
            ' exception if the Owner has no public method with that name.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If

        End If

    End Sub


    ''' <summary>
    ''' Ctrl plus an arrow key presses First, Previous, Next or Last, and Ctrl+F3 presses Search.
    ''' Each fires only if its button is enabled; Alt or Shift cancels the shortcut.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Ligacao_Compensador_Reativo_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.Control = True Then
            If e.Alt = False And e.Shift = False Then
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
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' The flag is turned off while a shortcut runs, so focus changes caused by PerformClick do not
    ''' make Txt_Id LostFocus start its own search.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Ligacao_Compensador_Reativo_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.Control = True Then
            '''' Control
            ibln_control_search = False

            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are suppressed but do nothing here. The empty cases for C, D,
                ' G, H, M and O are not suppressed, so those keys still reach the focused control.
                Case Keys.A 'Abrir
                    e.SuppressKeyPress = True


                Case Keys.N 'Novo
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If


                Case Keys.E 'Excluir
                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True And Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                Case Keys.L 'Localizar
                    e.SuppressKeyPress = True


                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.I 'Imprimir
                    e.SuppressKeyPress = True


                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True And Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If


                Case Keys.B 'Navegação MDI Exemplo: Control + B (Próxima Janela);  Control + Shift + B (Janela Anterior)
                    e.SuppressKeyPress = True

                Case Keys.P 'Padrão
                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True And Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If

                Case Keys.F 'Fechar
                    e.SuppressKeyPress = True
                    ' When Close is disabled, Ctrl+F acts as New if New is usable. Otherwise it
                    ' closes the form. Escape below follows the same rule.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True And Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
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
            ' Any Alt or Shift combination without Ctrl skips the function-key handling and leaves
            ' the flag unchanged.
            If e.Alt = False And e.Shift = False Then
                '''' Control
                ibln_control_search = False

                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If

                    Case Keys.F3
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                    Case Keys.F5
                        e.SuppressKeyPress = True

                    Case Keys.F6
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If

                    Case Keys.F7
                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True And Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If


                    Case Keys.F10
                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If

                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True And Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter

                        ' Enter turns the flag back on before moving focus, so leaving Txt_Id with
                        ' Enter does run the Id search in its LostFocus handler.
                        ibln_control_search = True

                        e.SuppressKeyPress = True
                        ' Moves forward to the next tab stop, including nested controls, without
                        ' wrapping from the last control to the first.
                        Me.SelectNextControl(ActiveControl, True, True, True, False)

                    ' F4 and F9 are not suppressed, so they reach the focused control.
                    Case Keys.F4
                    Case Keys.F9
                Case Else

                End Select


                ibln_control_search = True
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    #End Region

    ''' <summary>
    ''' The default rule is applied first. The sender's text, lowercased and without the &amp;
    ''' accelerator, is then compared to CO_Rule_New to decide whether focus goes to Txt_Id or to
    ''' Txt_Sigla.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        If sender.Text.ToString.ToLower.Replace("&", "") = Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Me.Txt_Id.Enabled = True Then Me.Txt_Id.Focus()
        Else
            If Me.Txt_Sigla.Enabled = True Then Me.Txt_Sigla.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim int_Retorno_Funcao As Integer = -1
        ' A non-numeric Id is treated as 0, for example "12" gives 12 and "" gives 0.
        Dim idbl_Id_Registro As Double = CDbl(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))
        ' Save returns a status code. Code 1 resets the toolbar, and code 2 is handled as a
        ' deactivated record that may be reactivated.
        int_Retorno_Funcao = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, idbl_Id_Registro, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If int_Retorno_Funcao = 1 Then
            Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf int_Retorno_Funcao = 2 Then
            ' No is the default button, so pressing Enter at the prompt does not reactivate.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Reactivation takes an array of table names, here holding only this form's table.
                ' The toolbar is reset only when it succeeds.
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, idbl_Id_Registro, "", "") Then
                    Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' Uses the same Id parsing as Save, so a blank Id is sent as 0.
        Dim idbl_Id_Registro As Double = CDbl(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, idbl_Id_Registro, "", "", True) Then
            Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    ''' <summary>
    ''' One handler for five buttons, chosen by the sender's lowercased control name. The branches
    ''' are tested in order, so a name containing two of the constants takes the first matching
    ''' branch.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click
        Dim Pesquisar As String = sender.Name.ToString.ToLower

        If Pesquisar.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            Call Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf Pesquisar.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next starts from the current Id, or 0 when it is not numeric. Previous below uses 1
            ' instead.
            Call Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf Pesquisar.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            Call Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf Pesquisar.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last send Id 0 and depend only on the navigation type.
            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)

        ElseIf Pesquisar.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If
        Pesquisar = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' The table name and the fixed value 1 are passed to the print routine with this form.
        Call Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub


    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Set-default runs only for a numeric Id greater than zero. A new or blank record is
        ' ignored.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then
                Call Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit view for this table. A non-numeric Id is sent as 0.
        Call Falcon_Sup.Mod_Head.Visualize_Audit(Me, Me.istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)), "")

    End Sub

    #Region "Rotinas de Campo Sigla"
    ''' <summary>
    ''' With the flag on, a positive numeric Id different from idbl_Ctrl_Ids loads that record. For
    ''' example, GotFocus stored 5 and the user typed 7, so Localizar(7) runs; leaving 5 unchanged
    ''' runs no search. A blank becomes "0". Zero, a negative number or other text is left as is.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            If IIf(IsNumeric(sender.Text) = True, sender.Text, 0) > 0 Then
                If Not (Me.idbl_Ctrl_Ids = CType(sender.text, Double)) Then
                    Call Localizar(sender.Text)
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the Id present when the field got focus, which LostFocus uses to tell whether the
    ''' user changed it.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
            Me.idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text) = True, sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Call Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside Txt_Id presses Search directly, without the enabled and visible checks the
        ' form-level shortcut makes.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Selects all text on entry only when focus comes from the user, not while a shortcut or
    ''' search is moving focus.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is reformatted on exit, through Get_First_ToUpper. Txt_Sigla keeps its
    ''' text as typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub


    ''' <summary>
    ''' Loads a record by Id and navigation type into the searchable controls. The flag stays off
    ''' for the whole call, so Txt_Id focus events raised while fields are filled do not start
    ''' nested searches.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional Navigate_Type As String = "")
        Dim Int_Return_Function As Integer = -1

        ibln_control_search = False
        ' The search reads the view when it exists, else the table. A result of -1 skips both the
        ' Id bookkeeping and the toolbar update.
        Int_Return_Function = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, Me.istr_Table_Name, Me.istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If Int_Return_Function > -1 Then
            If Int_Return_Function = 1 Then  'Localizou registro

                ' Takes the Id from the field the search just filled, not from the argument, since
                ' navigation types can land on a different record.
                Me.idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)

            ElseIf Int_Return_Function = 0 Then           'Não localizou registro, trouxe novo
                If Txt_Id.Enabled = True Then
                    ' The integer 0 is converted to the text "0".
                    Txt_Id.Text = 0 ''Garantir que passe pelo onchange
                    Txt_Id.Focus()
                End If

            End If
            Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Applied after every search, so Txt_Id stays locked whenever a criterion owner is set,
        ' whatever state the toolbar rule left it in.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True
    End Sub
    #End Region

End Class
