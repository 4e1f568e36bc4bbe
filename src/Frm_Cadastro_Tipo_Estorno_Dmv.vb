' A Windows Forms maintenance screen for one table. The constructor derives the quoted table name
' from the form's name, uses a matching "vw_" view for reads when that view exists, and loads the
' field controls that searches fill. Toolbar buttons and keyboard shortcuts lead to the save,
' exclude, print, default, audit and navigation handlers, and most of these take their key from
' the numeric Txt_Id box. Localizar is the single read path. It and the key handlers clear
' ibln_control_search while they run, so focus changes on the Id box don't start a second lookup.
' When a criterion owner is given, the Id box stays disabled.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Partial Public Class Frm_Cadastro_Tipo_Estorno_Dmv

#Region "Declaracoes"
  ''' <summary>
  ''' Passed to every search and to the toolbar setup. When it is non-empty, Txt_Id is disabled on
  ''' Load and again after each Localizar.
  ''' </summary>
  Private istr_Criterion_Owner As String = String.Empty
  ''' <summary>
  ''' Holds the Id last loaded or last focused. Txt_Id_LostFocus compares against it to avoid
  ''' reloading the same record, and a caller-supplied positive Id placed here is loaded on Load.
  ''' </summary>
  Private idbl_Ctrl_Ids As Double = 0

  ''' <summary>
  ''' Gate for the Txt_Id and Txt_Descricao focus handlers: while it is False they do nothing.
  ''' Localizar and the KeyDown handler clear it and then restore it.
  ''' </summary>
  Private ibln_control_search As Boolean = True
  ''' <summary>
  ''' Name of a public method on the owner form, invoked by name during FormClosing with this form
  ''' as its argument. An empty value skips the call.
  ''' </summary>
  Private istr_Method_Exclude_Form_List As String = String.Empty
  Private istr_Table_Name As String = String.Empty
  ''' <summary>
  ''' Empty when no view exists. Reads then fall back to istr_Table_Name.
  ''' </summary>
  Private istr_View_Name As String = String.Empty
  ''' <summary>
  ''' Filled once in the constructor and reused by every Localizar call.
  ''' </summary>
  Private ICtrl_Fields_Control_Search() As Control = Nothing 'metadados da tabela

#End Region

      Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)
        'chamar sempre no inicio
        InitializeComponent()

        ' A normalized name such as abc gives `abc` here and `vw_abc` on the next line; the
        ' backticks are stripped before the view prefix is added.
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' Clearing the view name makes Initialize_Controls and Localizar fall back to the table.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then
            ' Nothing is mapped to "" so that the later Trim calls on these fields never run on a
            ' null string.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id preselects a record, and only then is the toolbar prepared for
            ' the criterion owner.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id

                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The field metadata is read on the UI thread, so ICtrl_Fields_Control_Search is ready
        ' before Load or any search runs.
        Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' Reads field metadata from the view name without backticks when a view exists, otherwise
        ' from the table name.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

#Region "Form Generics"
    Private Sub Frm_Cadastro_Tipo_Estorno_Dmv_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'icone para o form filho
        If Not (Me.Owner Is Nothing) Then
            Me.Icon = Me.Owner.Icon

            ' When the owner is a list form, the form is centred on it and then shifted 30 pixels
            ' down.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If
        End If

        ' Without a criterion owner the toolbar is reset to its default state, using the Excluir
        ' button text as the state key. With one, only the Id box is locked.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If

        ' Loads the record preselected by the caller, using broad navigation.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Estorno_Dmv_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        'traz o form filho para frente do form atual 
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If

        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Estorno_Dmv_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        'atualiza a lista no form pai
        If Not Me.Owner Is Nothing Then
            ' The call happens in FormClosing, before FormClosed disposes the form, so the owner's
            ' method receives a form that is still live. The method must be public and take the
            ' form as its parameter, or CallByName fails at run time.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                'faz a exclusão da lista, qualquer form que tem uma rotina para excluir (voltar para lista)
                '   o medoto tem que estar public e ter o parametro com o nome do formulario chamada
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key moves through records, and Ctrl+F3 opens search. A button is clicked
    ''' only while it is enabled. Any added Alt or Shift is ignored.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Estorno_Dmv_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up    '22.02.2017
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps Ctrl letter combinations and unmodified function keys to toolbar buttons. The gate is
    ''' cleared while a button runs, so focus moving out of Txt_Id does not also fire a lookup, and
    ''' it is restored afterwards.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Estorno_Dmv_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ibln_control_search = False 'this condition is used to avoid a problem of sending double command to the database when having a "MessageBox" in the "LostFocus"
            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                ' Ctrl+F behaves like Escape: it clicks Fechar when that is enabled, and otherwise
                ' clicks Novo.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These combinations are matched but have no action, and the key press is not
                ' suppressed, so the focused control still receives them.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        Else
            ' Unmodified keys only; Alt or Shift combinations fall through untouched.
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False 'this condition is used to avoid a problem of sending double command to the database when having a "MessageBox" in the "LostFocus"
                Select Case e.KeyCode
                    Case Keys.F2    '22.02.2017
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True

                    Case Keys.Escape
                        'fecha a tela atual q tem o foco
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' Unlike every other key, Enter turns the gate back on before moving
                        ' focus, so leaving Txt_Id this way does run the Id lookup in
                        ' Txt_Id_LostFocus.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                        'acao no form
                    Case Keys.F4
                    Case Keys.F9

                End Select
                ibln_control_search = True  'volta o formulario ao normal para eventos da barra de status e menu (click)
            End If
        End If
    End Sub
#End Region

#Region "Events Toolbar Commands"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' Normalizes the clicked button's caption: "&Novo", for example, becomes "novo". If the
        ' result matches the new-record rule, focus goes to Txt_Id; otherwise it goes to the
        ' description.
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Descricao.Enabled Then Txt_Descricao.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim Ilng_Result_Record As Integer = -1
        ' A blank or non-numeric Id is sent as 0.
        Dim Idbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        ' A result of 1 means saved and 2 means the record exists but is inactive. Any other value
        ' leaves the toolbar unchanged.
        Ilng_Result_Record = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, Idbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If Ilng_Result_Record = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf Ilng_Result_Record = 2 Then  'registro inativo - executa metodo padrao de reativcao
            ' The default button is No, so pressing Enter declines reactivation.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & _
                               "Deseja reativar este registro?", _
                                Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' The toolbar is reset only if reactivation succeeds.
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, Idbl_Id, "", "") Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric Id is passed as 0. The toolbar is reset only when Exclude reports success.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves five buttons and picks the action by a substring of the lowercased button
    ''' name. The first matching branch wins, so the order of these checks matters if one constant
    ''' is contained in another name.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
                                                                                               Tsp_Barra_Opcoes_Tsb_Primeiro.Click, _
                                                                                               Tsp_Barra_Opcoes_Tsb_Anterior.Click, _
                                                                                               Tsp_Barra_Opcoes_Tsb_Proximo.Click, _
                                                                                               Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim Istr_Button_Name As String = sender.Name.ToString.ToLower

        If Istr_Button_Name.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "") 'método chamado ao pressionar F3

        ElseIf Istr_Button_Name.Contains(CO_Btn_Manager_Next) Then    'btn proximo
            ' A non-numeric Id counts as 0 for Next. The Previous branch below uses 1 instead.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)

        ElseIf Istr_Button_Name.Contains(CO_Btn_Manager_Previous) Then    'btn anterior
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)

        ElseIf Istr_Button_Name.Contains(CO_Btn_Manager_First) Then    'btn primeiro
            ' First and Last ignore the current Id and pass 0.
            Localizar(0, CO_Navigate_First)

        ElseIf Istr_Button_Name.Contains(CO_Btn_Manager_Last) Then    'btn ultimo
            Localizar(0, CO_Navigate_Last)

        End If
        Istr_Button_Name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Call Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Setting the default needs a numeric Id greater than zero; otherwise nothing happens.
        If Not IsNumeric(Txt_Id.Text) Then Exit Sub
        If CDbl(Txt_Id.Text) <= 0 Then Exit Sub
        Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit view for the current Id, or 0 when Txt_Id is not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub
#End Region

#Region "Events Controls"
    ''' <summary>
    ''' With the gate open, a positive numeric Id that differs from idbl_Ctrl_Ids is loaded. For
    ''' example, focusing shows 5, so GotFocus stores 5; typing 7 and leaving calls Localizar(7),
    ''' while leaving 5 unchanged sends no query. A blank box becomes "0", and other non-numeric
    ''' text is left as typed.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then Localizar(sender.Text)
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Remembers the Id shown on entry, which LostFocus compares against.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Integer_Only receives every keystroke typed into the Id box.
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the Id box opens search directly.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            ' Applies Get_First_ToUpper to the description on leaving, unless the gate is closed.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
#End Region

#Region "Methods"
    ''' <summary>
    ''' Searches the view, or the table when there is no view, by Id and navigation type. The result
    ''' drives the form state: -1 changes nothing, 1 records the loaded Id, and 0 resets Txt_Id to 0
    ''' and focuses it when the box is enabled.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim Ilng_Qtd_Fields_Control As Integer = -1

        ' Closing the gate keeps the Txt_Id.Focus call below, and any focus changes while fields
        ' are filled, from re-entering this method through the Id focus handlers.
        ibln_control_search = False

        Ilng_Qtd_Fields_Control = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If Ilng_Qtd_Fields_Control > -1 Then
            If Ilng_Qtd_Fields_Control = 1 Then '1 registro encontrado
                ' Storing the loaded Id lets Txt_Id_LostFocus skip reloading the record on the
                ' next exit.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

            ElseIf Ilng_Qtd_Fields_Control = 0 Then '0 registros encontrado
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            ' The toolbar is refreshed for any non-negative result, including no record found.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If
        ' Re-applies the Id lock after every search when a criterion owner is set, whatever the
        ' search returned.
        If istr_Criterion_Owner.Trim().Length > 0 Then Txt_Id.Enabled = False

        ibln_control_search = True
    End Sub

#End Region


End Class
