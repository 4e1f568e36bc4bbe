' A record-maintenance form for one table. It takes its table name, and an optional "vw_" view,
' from the form's own name, and passes saving, deleting, searching, printing, auditing and
' default-marking to shared helpers keyed by that name. Searches read through the view when it
' exists and through the table otherwise, using the field list built once in the constructor. The
' keyboard handlers, Localizar and the focus handlers share the flag ibln_control_search. It is
' cleared while shortcuts or searches run, so focus moves they cause do not start another search,
' select text or recapitalize a field. When a caller supplies a criterion owner, the id box is
' kept disabled.
Imports Falcon_Dic
Imports Falcon_Rel
Imports Falcon_Sup

Partial Public Class Frm_Cadastro_Tipo_Ligacao_Nucleo
    ''' <summary>
    ''' Criterion passed by the calling form. When non-empty it is forwarded to both search paths,
    ''' and it keeps Txt_Id disabled.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded, or the value Txt_Id held when it got focus. Txt_Id_LostFocus
    ''' compares against it so an unchanged id is not searched again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' When False, the text-box focus handlers do nothing. It is cleared during shortcut handling
    ''' and Localizar and set back to True afterwards.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on Owner that FormClosing calls late-bound, with this form as the argument.
    ''' Empty means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls bound to the searched columns, handed to Mod_Query.Search on every Localizar call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Control() = Nothing

    Public Sub New(Optional Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' Example: a normalized name x gives `x` for the table and `vw_x` for the view. The
        ' backticks are stripped before the prefix is added, so they do not end up inside the view
        ' name.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' If no such view exists the name is emptied, which makes Initialize_Controls and
        ' Localizar fall back to the table.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = ""

        If Not IsNothing(Parameters_Forms) Then
            ' Null values become empty strings, so the later .Trim calls on these fields do not
            ' fail.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive id is kept, and Load then opens that record with broad navigation.
            ' The toolbar is prepared for the owner criterion only in this case.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The field list for searches is built here on the UI thread, so
        ' ICtrl_Fields_Control_Search is ready before Load runs a search.
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()

        ' The field list comes from the view's columns when the view exists and from the table
        ' otherwise. The name is passed without backticks.
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Ligacao_Nucleo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Owner IsNot Nothing Then
            Me.Icon = Owner.Icon
            ' A form opened from a list form is centered over it and then moved 30 pixels lower.
            If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Clas_Main.Center_Form_By_Owner(Me, Owner)
                Me.Top = Me.Top + 30
            End If
        End If
        ' Without an owner criterion the toolbar gets its default state through the Excluir
        ' caption. With one, the id box is locked so the user cannot reach another record by
        ' typing an id.
        If istr_Criterion_Owner.Trim.Length = 0 Then Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True) Else Txt_Id.Enabled = False
        If idbl_Ctrl_Ids > 0 Then
            ' This runs after the toolbar setup, so Localizar's own button reset is the last one
            ' applied.
            Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Ligacao_Nucleo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Owner IsNot Nothing Then Owner.BringToFront()
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Ligacao_Nucleo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Owner IsNot Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' Late-bound call: the Owner must expose a public method with this name that
                ' accepts the form, or CallByName raises while the form is closing.
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Ligacao_Nucleo_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        ' Ctrl plus an arrow, without Alt or Shift, drives record navigation. The arrows check
        ' only Enabled, while Ctrl+F3 also requires the Localizar button to be visible.
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up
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

    Private Sub Frm_Cadastro_Tipo_Ligacao_Nucleo_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.Control Then
            ' Cleared so focus changes caused by PerformClick do not fire a Txt_Id_LostFocus
            ' search or select-all. It is reset to True at the end. Ctrl+A and Ctrl+B are only
            ' swallowed, and the empty cases do nothing and leave the key unsuppressed.
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A 'Selecionar Tudo
                    e.SuppressKeyPress = True
                Case Keys.N 'Novo
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E 'Excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L 'Localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I 'Imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B 'Visualizar Auditoria
                    e.SuppressKeyPress = True
                Case Keys.P 'Padrão
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                ' If Fechar is disabled, Ctrl+F clicks Novo instead, when Novo is enabled and
                ' visible; otherwise it closes the form. Escape below follows the same rule.
                Case Keys.F 'Fechar
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.C

                Case Keys.D

                Case Keys.G 'Configuração Impressão

                Case Keys.H 'Ajuda

                Case Keys.M 'MenuPrincipal

                Case Keys.O 'Sair

            End Select
            ibln_control_search = True
        Else
            ' Unmodified function keys map to toolbar buttons. F5, F11 and F12 are swallowed with
            ' no action, while F4 and F9 pass through untouched.
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2 'Novo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3 'Localizar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5 'Incluir Detalhamento

                        e.SuppressKeyPress = True
                    Case Keys.F6 'Salvar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7 'Imprimir
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8 'Excluir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10 'Padrão
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11 'Auditoria

                        e.SuppressKeyPress = True
                    Case Keys.F12 'Importar Item
                        e.SuppressKeyPress = True
                    Case Keys.Escape 'Fechar
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' The flag is set True before SelectNextControl, so leaving Txt_Id with
                        ' Enter runs the id search in LostFocus. For example, typing 12 and
                        ' pressing Enter loads record 12.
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

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The caption is compared lower-cased with ampersand accelerators removed, so "&Novo"
        ' becomes "novo". A match sends focus to the id box; otherwise focus goes to Txt_Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim ins_Reply As Integer = -1
        ' A non-numeric id, such as a blank box, is passed to Save as 0.
        Dim idbl_Ctrl_Ids_Save_Press As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        ins_Reply = Mod_Query.Save(Me, istr_Table_Name, idbl_Ctrl_Ids_Save_Press)

        ' Reply 1 resets the toolbar. Reply 2 asks whether to reactivate a disabled record, with
        ' No as the default button. Any other reply leaves the form unchanged.
        If ins_Reply = 1 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf ins_Reply = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbCrLf &
                               "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System,
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' The reactivation helper takes an array of table names; here the array holds only
                ' this table.
                If Mod_Query.Save_Reactivate({istr_Table_Name}, idbl_Ctrl_Ids_Save_Press) Then
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
                'Reative o registro desativado.
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric id is passed to Exclude as 0, the same rule Save uses.
        If Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click,
                                                                                              Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
                                                                                              Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' Dispatch is by the lower-cased button name. The branches are tested in order, and the
        ' first constant the name contains wins.
        Dim Str_Btn_Name As String = sender.Name.ToString.ToLower
        If Str_Btn_Name.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf Str_Btn_Name.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' When the id box is not numeric, Next falls back to 0 and Previous to 1. First and
            ' Last pass 0 because the navigation type alone selects the record.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)
        ElseIf Str_Btn_Name.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)
        ElseIf Str_Btn_Name.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf Str_Btn_Name.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        Str_Btn_Name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub


    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) Then
            ' The text is compared with 0 through implicit late-bound conversion. Only positive
            ' ids can be marked as the default record.
            If Txt_Id.Text > 0 Then
                Set_Default_Registry(istr_Table_Name, Txt_Id.Text)
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit for the current id, or for 0 when the box
        ' is not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        ' Example: the box held 5 at GotFocus and the user types 12 and leaves it. Since 12
        ' differs from 5, Localizar(12) runs; retyping 5 runs nothing. A blank box becomes "0",
        ' while other non-numeric text is left as it is.
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> sender.text Then
                    Localizar(sender.Text)
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If

    End Sub
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' The id is remembered on entry so LostFocus can tell whether it changed.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar)
    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 in the id box clicks Localizar directly, without the Enabled and Visible checks made
        ' by the form-level F3 shortcut.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Sigla and Descricao both select all their text on entry. Only Descricao is recapitalized on
    ''' exit, through Get_First_ToUpper.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString)
    End Sub

    ''' <summary>
    ''' Fills the controls in ICtrl_Fields_Control_Search through Mod_Query.Search, reading from the
    ''' view when one exists. The flag stays off for the whole call, so Focus calls made here or
    ''' during the search do not trigger a nested search from Txt_Id_LostFocus. Reply -1 skips the
    ''' toolbar reset. Reply 1 records the loaded id from Txt_Id. Reply 0 resets the id box to 0 and
    ''' focuses it if it is editable.
    ''' </summary>
    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")
        Dim ins_Reply As Integer = -1
        ibln_control_search = False
        ins_Reply = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type)
        If ins_Reply > -1 Then
            If ins_Reply = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf ins_Reply = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' Txt_Id is disabled again whenever an owner criterion is set, the same state Load gives
        ' it.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If
        ibln_control_search = True
    End Sub

End Class
