' A record-editing form for one table. The constructor derives a backtick-quoted table name from
' the form's own name and switches reads to a matching `vw_` view when one exists. It also stores
' any caller parameters and collects the field controls that searches fill. Load places the form
' relative to its owner and, when an Id was passed, loads that record through Localizar. Toolbar
' buttons and keyboard shortcuts lead to the same click handlers, which save, delete, navigate,
' print or mark the default record through the Falcon_Dic helpers and then reset the toolbar. The
' key handlers, Localizar and the focus handlers share ibln_control_search, so focus moves made by
' code do not start another lookup or text rewrite.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup.Clas_Main


Partial Public Class Frm_Cadastro_Estrutura_Material
    ''' <summary>
    ''' Owner criterion from the caller; empty means the form is used on its own. When it is set, it
    ''' is passed to every search, and Txt_Id is kept disabled so the record cannot be switched by
    ''' typing an Id.
    ''' </summary>
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded, or the Id present when Txt_Id gained focus. Txt_Id_LostFocus
    ''' compares against it to skip reloading the same record. A positive value set by the
    ''' constructor makes Load open that record.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True when the focus handlers may react. It is cleared while shortcut keys run and while
    ''' Localizar fills fields, so focus and text changes made by code trigger no lookup, SelectAll
    ''' or capitalisation.
    ''' </summary>
    Dim ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of an owner method that is called on closing, with this form as its argument; an empty
    ''' value skips the call.
    ''' </summary>
    Dim istr_Method_Exclude_Form_List As String = String.Empty

#Region "Variaveis Local"
    ''' <summary>
    ''' Table name wrapped in backticks, used for save, delete, print, default-record and audit
    ''' calls.
    ''' </summary>
    Dim istr_Table_Name As String = String.Empty

    ''' <summary>
    ''' View name in backticks, or empty when no such view exists; reads prefer it over the table.
    ''' </summary>
    Dim istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Controls that Search fills from the read source; Initialize_Controls builds the list once.
    ''' </summary>
    Dim ICtrl_Fields_Control_Search() As Control = Nothing

#End Region

    ''' <summary>
    ''' Parameters_Forms is optional; without it the form starts empty, with no owner criterion and
    ''' no record to load. Example: if Normalize_Table_Name returns abc, the table becomes `abc` and
    ''' the view candidate becomes `vw_abc`.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"

        ' The backticks are stripped before adding the prefix, so the result is `vw_abc` and not
        ' `vw_`abc``.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' Clearing the name makes the later code fall back to the table, because
        ' Initialize_Controls and Localizar both test for an empty view name.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If
        If Not IsNothing(Parameters_Forms) Then

            ' IIf turns a Nothing member into an empty string, so the later Trim.Length checks on
            ' these fields can run.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List) = True, "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner) = True, "", Parameters_Forms.Criterion_Owner)

            ' Only a positive Id is kept, and Load then opens it with broad navigation. The
            ' toolbar is adjusted for the owner criterion only in this branch.
            If Parameters_Forms.Id > 0 Then

                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If


        ' Initialize_Controls runs here on the UI thread, so ICtrl_Fields_Control_Search is
        ' filled before Localizar passes that field to Search, including the first call from Load
        ' when an Id was given.
        Initialize_Controls()


    End Sub

    Private Sub Initialize_Controls()


        ' Uses the view when present and the table otherwise, in both cases without backticks, so
        ' the field list matches the source that Localizar reads from.
        Me.ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

    End Sub

    Private Sub Frm_Cadastro_Estrutura_Material_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        'Set Icon Forms by Owner
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon
            ' When the owner's name contains the list-form prefix, the form is centred on the
            ' owner and then moved 30 pixels down.
            If InStr(1, Owner.Name, Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) > 0 Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' With no owner criterion, the toolbar is put in its default state using the Excluir
        ' caption as the action. With a criterion, Txt_Id is locked to the record given.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' Positive here only if the constructor received an Id.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub

#Region "Form Control"

    Private Sub Frm_Cadastro_Estrutura_Material_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        'Ativa o formulario responsável pela chamada deste procedimento para aparecer em primeiro plano
        If Me.Owner IsNot Nothing Then
            ' Brings the calling form back to the front, then this form disposes itself.
            Me.Owner.BringToFront()
        End If

        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Estrutura_Material_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If Not IsNothing(Me.Owner) Then
            ' CallByName finds the owner's method by name at run time, so the name must match a
            ' public method there that accepts this form.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ctrl+Up, Left, Right and Down, without Alt or Shift, go to the first, previous, next or last
    ''' record by clicking the matching button, and only when that button is enabled. Ctrl+F3 also
    ''' requires Localizar to be visible.
    ''' </summary>
    Private Sub Frm_Cadastro_Estrutura_Material_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        If e.Control = True Then

            If e.Alt = False AndAlso e.Shift = False Then

                Select Case e.KeyCode

                    Case Keys.Up

                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If

                        'Anterior
                    Case Keys.Left

                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                        'Próximo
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

                        'Localizar
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If


        End If

    End Sub

    Private Sub Frm_Cadastro_Estrutura_Material_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        'Ctrl
        If e.Control = True Then

            ' Cleared during the Select so that focus changes raised by the clicked buttons start
            ' no lookup; it is set back after the Select.
            ibln_control_search = False

            Select Case e.KeyCode

                ' Ctrl+A is swallowed with no action. The empty cases for C, D, G, H, M and O do
                ' not suppress the key, so default handling still runs for them.
                Case Keys.A
                    e.SuppressKeyPress = True
                    'Novo
                Case Keys.N

                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                    'Salvar
                Case Keys.S

                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                    'Excluir
                Case Keys.E

                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                    'Localizar
                Case Keys.L

                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                    'Imprimir
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                Case Keys.B
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                    End If


                    'Padrão
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If

                ' Ctrl+F closes the form when Fechar is enabled. When Fechar is disabled, it
                ' starts a new record instead, if Novo is available.
                Case Keys.F

                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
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

            'Alt
            If e.Alt = False AndAlso e.Shift = False Then

                ' Reached only when Ctrl, Alt and Shift are all up; Alt or Shift combinations skip
                ' all handling.
                ibln_control_search = False

                Select Case e.KeyCode

                    'Novo
                    Case Keys.F2

                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                        'Localizar
                    Case Keys.F3

                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                    ' F5, F11 and F12 are swallowed with no action, while F4 and F9 fall through
                    ' unhandled.
                    Case Keys.F5

                        e.SuppressKeyPress = True
                        'Salvar
                    Case Keys.F6

                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                        'Imprimir
                    Case Keys.F7

                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                        'Excluir
                    Case Keys.F8

                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If

                        'Padrão
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12

                        e.SuppressKeyPress = True

                    ' Escape behaves like Ctrl+F: it closes the form, or starts a new record when
                    ' Fechar is disabled.
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    Case Keys.Return

                        ' The flag is set before moving focus, so the LostFocus of Txt_Id still
                        ' runs its lookup when Enter leaves it. SelectNextControl wraps around to
                        ' the first tab stop after the last one.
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

#Region "Botões de Manipulação do Registro"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        ' The caption is read after this reset, so the branch below sees the caption the button
        ' has at that point. It is lowercased and has the & accelerator removed before comparing
        ' with CO_Rule_New: on a match, focus goes to Txt_Id; otherwise it goes to Txt_Sigla.
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        If sender.Text.ToString.ToLower.Replace("&", "") = Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled = True Then
                Txt_Id.Focus()
            End If
        Else
            If Txt_Sigla.Enabled = True Then
                Txt_Sigla.Focus()
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim lint_Result As Integer = -1

        ' A blank or non-numeric Id is sent as 0.
        Dim ldbl_Id As Double = IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)

        lint_Result = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, ldbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' A result of 1 resets the toolbar as after a save. A result of 2 asks whether to
        ' reactivate the record, with No as the default button. Any other result leaves the form
        ' as it is.
        If lint_Result = 1 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lint_Result = 2 Then

            If MessageBox.Show("Este registro está desativado." & vbNewLine & _
                               "Deseja reativar este registro?", _
                                   Falcon_Sup.Clas_Main.Default_MessageBox_System, _
                                       MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                                           MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' Reactivates on this table only, passed as a one-element array; the toolbar is
                ' reset only when this call returns True.
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, _
                                                        ldbl_Id, "", "") = True Then

                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                End If

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' A non-numeric Id is sent as 0; the toolbar is reset only when Exclude returns True.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), "", "", True) Then

            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click

        ' One handler serves five buttons. It tells them apart by whether the lowercased button
        ' name contains each manager constant, checked in the order search, next, previous, first,
        ' last, so the first match wins.
        Dim lstr_Name_Button As String = sender.Name.ToString.ToLower

        If lstr_Name_Button.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then                                                               'Pesquisa
            ' Opens the dynamic search on the table, not the view, filtered by the owner
            ' criterion.
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf lstr_Name_Button.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then                                                             'Próximo
            ' Next and previous move relative to the current Id; a non-numeric Id gives 0 for next
            ' and 1 for previous. First and last pass 0 and rely on the navigation type alone.
            Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)

        ElseIf lstr_Name_Button.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then                                                        'Anterior
            Localizar(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)

        ElseIf lstr_Name_Button.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then                                                           'Primeiro
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf lstr_Name_Button.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then                                                           'Último

            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)

        End If

        lstr_Name_Button = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints using this form and the quoted table name.
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, Me.istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) = True Then
            ' Only a numeric, positive Id is marked as the default record; for example, "0" or an
            ' empty box does nothing.
            If Txt_Id.Text > 0 Then
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click

        ' Opens the Frm_Cadastro_Cnf_DDA_Dados form modally over this one; Ctrl+B reaches it too.
        Dim hlpForm As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        hlpForm.ShowDialog(Me)
    End Sub


#End Region

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar shows the audit for the current record, using Id 0 when
        ' Txt_Id is not numeric.
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))

    End Sub

#Region "Txt_Id"
    ''' <summary>
    ''' Loads the typed Id when focus leaves, unless code is moving focus. Example: GotFocus stored
    ''' 15; typing 15 again exits with no search, while typing 20 calls Localizar(20) with no
    ''' navigation type. A blank box is set to "0", and zero or non-numeric text is otherwise left
    ''' as it is.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search = True Then
            If IIf(IsNumeric(sender.Text) = True, sender.Text, 0) > 0 Then

                ' idbl_Ctrl_Ids was set in GotFocus or by the last search, so leaving without
                ' changing the Id skips a reload.
                If idbl_Ctrl_Ids = sender.text Then Exit Sub

                Localizar(sender.Text, "")

            Else

                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If

            End If
        End If

    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search = True Then

            sender.SelectAll()

            ' Remembers the Id present on entry, for LostFocus to compare against.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text) = True, sender.Text, 0)

        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress

        'Para somente inteiro
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar)

    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown

        'Localizar
        If e.KeyCode = Keys.F3 Then
            ' F3 here clicks Localizar without checking whether it is enabled or visible, unlike
            ' the form-level shortcuts.
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub
#End Region

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        ' Selects all text on entry to Sigla and Descricao, unless code is moving focus.
        If ibln_control_search = True Then
            sender.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is passed through Get_First_ToUpper on leaving; Txt_Sigla keeps the text
    ''' as typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus

        If ibln_control_search = True Then
            sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If

    End Sub


#Region "Localizar"

    ''' <summary>
    ''' Fills the field controls from the view or table for the given Id and navigation type, with
    ''' the owner criterion applied. A result of -1 changes nothing. A result of 1 stores the loaded
    ''' Id from Txt_Id. A result of 0 sets Txt_Id to 0 and focuses it when it is enabled. Any result
    ''' above -1 also resets the toolbar. Load, the navigation buttons and Txt_Id_LostFocus call it.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional Navigate_Type As String = "")

        Dim lint_Result As Integer = -1

        ' Cleared so that focus and text events raised while Search fills the controls do nothing;
        ' it is set back at the end.
        ibln_control_search = False

        lint_Result = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If lint_Result > -1 Then

            If lint_Result = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)
            ElseIf lint_Result = 0 Then

                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If

            End If

            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Reapplied after each search, so Txt_Id stays locked whenever an owner criterion is set,
        ' whatever the steps above changed.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True

    End Sub

#End Region

End Class
