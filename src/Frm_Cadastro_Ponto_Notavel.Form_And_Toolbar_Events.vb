' Runs the lifecycle, keyboard shortcuts and toolbar actions of a registration form for one table,
' whose name is held in istr_table_name. Most shortcuts only press a toolbar button through
' PerformClick when that button is enabled (and usually visible), so each action runs through the
' matching Click handler. The Click handlers pass the work to Falcon_Dic helpers: Mod_Query saves
' and excludes, Clas_Pesquisa searches, and Localizar navigates. After each action,
' Rule_Button_Registration_Default resets the toolbar, receiving the text of the button that
' acted. The current record id is the text of Txt_Id, parsed each time with a fallback of 0. The
' owner form is told about saves and closing through late-bound CallByName calls, and an owner of
' type Frm_Movimento_Ponto_Notavel_Dmv gets a create, save and close round trip.
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Clas_Validacao
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Work_Space
Imports Falcon_Sup.Mod_Work_Space
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sys.tab_Default
Imports Falcon_Sys.Forms_Basicos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Sup.Mod_Structure

Partial Public Class Frm_Cadastro_Ponto_Notavel
    Inherits System.Windows.Forms.Form

    'controles de preenchimento

    Private Sub Frm_Cadastro_Ponto_Notavel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'posiciona o formulário pelo owner do mesmo
        If Me.Owner IsNot Nothing Then

            'herda o ícone do form pai
            Me.Icon = Me.Owner.Icon

            'valida se o form pai é um cadastro
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                ' Only an owner whose name contains the list-form prefix gets this placement: this
                ' form is centered over it and then moved 30 pixels down so the owner's top edge
                ' stays visible.
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If

        End If

        'definindo as regras dos botões
        If Me.istr_criterion_owner.Trim.Length = 0 Then

            ' With no owner criterion, the toolbar rule gets the Excluir button's text, the same
            ' call Excluir_Click makes after a delete, so the form opens in that toolbar state.
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(
            Me,
            Me.Tsp_Barra_Opcoes,
            Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text,
            True)

        Else

            ' When an owner criterion is set, the id box is locked so the user cannot type an id
            ' outside the records the owner allows.
            Me.Txt_Id.Enabled = False

        End If

        ' A positive idbl_ctrl_ids means a record was chosen before the form opened; it is loaded
        ' with CO_Navigate_Broad, the same mode Atualizar uses to reload a known id.
        If Me.idbl_ctrl_ids > 0 Then
            Me.Localizar(Me.idbl_ctrl_ids,
                         CO_Navigate_Broad)
        End If

        ' Runs after any preset record is loaded, and runs again at the end of Novo_Click, so the
        ' address-clearing controls match the form's current contents.
        Falcon_Dic.Clas_Objetos.Set_Enable_Clear_Address(Me)

        ' An owner of type Frm_Movimento_Ponto_Notavel_Dmv wants a new record, so Novo is clicked
        ' after the preset load above; Salvar_Click later sends the saved id back to that owner
        ' and closes.
        If Me.Owner IsNot Nothing AndAlso Me.Owner.Name = GetType(Frm_Movimento_Ponto_Notavel_Dmv).Name Then
            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Closing hands focus back to the owner and releases this form's resources, so the instance
    ''' cannot be shown again after it closes.
    ''' </summary>
    Private Sub Frm_Cadastro_Ponto_Notavel_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If Me.Owner IsNot Nothing Then
            Me.Owner.BringToFront()
        End If

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' MethodRevertAll runs on every close, with or without an owner. The owner callback needs
    ''' Method_Exclude_Form_List to be non-null before Trim, and blank names are skipped.
    ''' </summary>
    Private Sub Frm_Cadastro_Ponto_Notavel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Falcon_Dic.Clas_Objetos.MethodRevertAll()
        If Me.Owner IsNot Nothing Then
            If Me.icls_Parameters_Forms.Method_Exclude_Form_List IsNot Nothing Then
                If Me.icls_Parameters_Forms.Method_Exclude_Form_List.Trim.Length > 0 Then
                    ' Late-bound call: the owner must expose a public method with that name taking
                    ' this form as its one argument, otherwise a MissingMemberException is raised
                    ' while the form is closing.
                    CallByName(Me.Owner, Me.icls_Parameters_Forms.Method_Exclude_Form_List, CallType.Method, Me)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Handles Ctrl plus the arrow keys and Ctrl+F3, only when neither Alt nor Shift is held. Up
    ''' maps to first, Left to previous, Right to next and Down to last record.
    ''' </summary>
    Private Sub Frm_Cadastro_Ponto_Notavel_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If e.Control Then
            If Not (e.Alt OrElse e.Shift) Then
                Select Case e.KeyCode

                    Case Keys.Up

                        e.SuppressKeyPress = True

                        ' The navigation buttons are checked for Enabled only, not Visible, unlike
                        ' the Localizar shortcut below.
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If

                    Case Keys.Left

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If

                    Case Keys.Right

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If

                    Case Keys.Down

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If

                    Case Keys.F3

                        e.SuppressKeyPress = True

                        ' Ctrl+F3 repeats the plain F3 handled in KeyDown, so the search opens
                        ' with or without Ctrl.
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso _
                           Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                End Select
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ctrl combinations are matched whatever Alt or Shift hold; plain keys need neither Alt nor
    ''' Shift. During dispatch ibln_control_search is False and is set back to True afterwards, so
    ''' code that runs during a button click triggered here sees False.
    ''' </summary>
    Private Sub Frm_Cadastro_Ponto_Notavel_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            Me.ibln_control_search = False
            Select Case e.KeyCode

                Case Keys.A

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled AndAlso _
                       Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()
                    End If

                Case Keys.N

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso _
                       Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case Keys.S

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso _
                       Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                Case Keys.E

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso _
                       Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                Case Keys.L

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.I

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso _
                       Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                ' Ctrl+B and Ctrl+P are only swallowed, so the focused control never receives them
                ' and nothing else happens.
                Case Keys.B

                    e.SuppressKeyPress = True

                Case Keys.P

                    e.SuppressKeyPress = True

                Case Keys.F

                    e.SuppressKeyPress = True

                    ' With Fechar disabled, Ctrl+F acts as Novo instead of closing; with Fechar
                    ' enabled, it clicks Fechar without checking Visible. Escape below follows the
                    ' same rule.
                    If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso _
                           Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' C, D, G, H, M and O match a case with no statements, so these keys are neither
                ' suppressed nor acted on and still reach the focused control.
                Case Keys.C


                Case Keys.D


                Case Keys.G


                Case Keys.H

                Case Keys.M

                Case Keys.O


            End Select
            Me.ibln_control_search = True
        Else
            ' Plain function keys follow a second map: F2 new, F3 search, F5 refresh, F6 save, F7
            ' print and F8 exclude, each gated on its button being enabled and visible.
            If Not (e.Alt OrElse e.Shift) Then
                Me.ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso _
                           Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If

                    Case Keys.F3

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso _
                           Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                    Case Keys.F5

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled AndAlso _
                           Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()
                        End If

                    Case Keys.F6

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso _
                           Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If

                    Case Keys.F7

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso _
                           Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If

                    Case Keys.F8

                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso _
                           Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If

                    ' F10 is swallowed with no action.
                    Case Keys.F10

                        e.SuppressKeyPress = True

                    ' F11 and F12 do not click a button; they call Execute_Capture with
                    ' Btn_No_Real or Btn_No_Desenho directly, gated on that button being enabled
                    ' and visible.
                    Case Keys.F11

                        e.SuppressKeyPress = True

                        If Me.Btn_No_Real.Enabled AndAlso _
                           Me.Btn_No_Real.Visible Then
                            Me.Execute_Capture(Me.Btn_No_Real)
                        End If
                    Case Keys.F12

                        e.SuppressKeyPress = True

                        If Me.Btn_No_Desenho.Enabled AndAlso _
                           Me.Btn_No_Desenho.Visible Then
                            Me.Execute_Capture(Me.Btn_No_Desenho)
                        End If
                    Case Keys.Escape

                        e.SuppressKeyPress = True

                        If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso _
                               Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' Enter sets ibln_control_search to True before focus moves, so handlers fired
                    ' by the focus change see True. Focus moves forward through tab stops, nested
                    ' controls included, with no wrap, so on the last control focus stays put.
                    Case Keys.Enter
                        Me.ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    ' F4 and F9 match empty cases and pass through to the focused control without
                    ' suppression.
                    Case Keys.F4


                    Case Keys.F9


                End Select
                Me.ibln_control_search = True
            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        ' Close raises FormClosing (owner callback and revert) and then FormClosed (owner brought
        ' forward, form disposed), in that order.
        Me.Close()

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        ' The toolbar rule runs with the Novo button's text before any mode decision, so the
        ' toolbar state changes even when the click only moves focus to Txt_Id.
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(
            Me,
            Me.Tsp_Barra_Opcoes,
            Me.Tsp_Barra_Opcoes_Tsb_Novo.Text,
            True)

        ' sender is late-bound, and its Text is read after the toolbar rule has run. The text is
        ' lowercased and the "&" mnemonic marker removed before the comparison; for example "&Abc"
        ' becomes "abc". A mismatch with CO_Rule_New enters new-record mode; a match only focuses
        ' the id box.
        If sender.Text.ToString().ToLower.Replace("&", "") <> CO_Rule_New Then

            ' ibln_ctrl_new marks new-record mode until a successful save clears it;
            ' Initialize_Value_Default then fills the fields before focus lands on the first
            ' editable field.
            Me.ibln_ctrl_new = True
            Me.Initialize_Value_Default()
            If Me.Txt_Id_Tipo_Ponto_Notavel.Enabled Then
                Me.Txt_Id_Tipo_Ponto_Notavel.Focus()
                Me.Txt_Id_Tipo_Ponto_Notavel.Select()
                ' Select and SelectAll highlight any default text, so typing replaces it instead
                ' of adding to it.
                Me.Txt_Id_Tipo_Ponto_Notavel.SelectAll()
            End If

        Else

            If Me.Txt_Id.Enabled Then
                Me.Txt_Id.Focus()
            End If

        End If


        Falcon_Dic.Clas_Objetos.Set_Enable_Clear_Address(Me)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim pstr_mensagem As String = String.Empty
        Dim pbln_exist As Boolean = False
        Dim pint_exe_return As Integer = -1
        ' A non-numeric or blank Txt_Id becomes 0, and 0 stands for a record not yet saved. IIf
        ' evaluates both branches, which is harmless here because neither branch has side effects.
        Dim pdbl_id As Double = Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0))

        ' The duplicate check runs only for an id of 0 on a form with no owner. Non-numeric values
        ' in Txt_R_Nox or Txt_R_Noy are checked as 0.
        If Not (pdbl_id <> 0) AndAlso ((Me.Owner Is Nothing)) Then
            pbln_exist = Falcon_Dic.Mod_Query.Valid_NoX_NoY_Exists_Notable_Point(pdbl_id, CDbl((IIf(IsNumeric(Me.Txt_R_Nox.Text) = True, Me.Txt_R_Nox.Text, 0))), CDbl((IIf(IsNumeric(Me.Txt_R_Noy.Text) = True, Me.Txt_R_Noy.Text, 0))))
        End If

        If Not pbln_exist Then
            ' Saving runs only for zero or positive ids; a negative id reaches neither branch, so
            ' nothing is saved and no message is shown.
            If (pdbl_id = 0) Or (pdbl_id > 0) Then
                ' Save receives the whole form. Its result decides the next step: 1 takes the
                ' success path, 2 offers reactivation, and any other value ends the handler with
                ' no further action here.
                pint_exe_return = Falcon_Dic.Mod_Query.Save(Me, Me.istr_table_name, pdbl_id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

                If pint_exe_return = 1 Then
                    ' Txt_Id is read again rather than reusing pdbl_id, so after a new record's
                    ' first save, Create_Job_Notable_Point runs only if Txt_Id holds a positive
                    ' number once Save returns.
                    If CDbl((IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0))) > 0 Then
                        Falcon_Dic.Mod_Query.Create_Job_Notable_Point(CDbl(Me.Txt_Id.Text))
                    End If

                    ' pstr_mensagem is reused as a name suffix taken from Rule_Alias, empty when
                    ' none is set. For example, an alias "_2" targets the owner field
                    ' "Txt_Id_Ponto_Notavel_2".
                    If Not IsNothing(icls_Parameters_Forms) Then
                        With icls_Parameters_Forms
                            pstr_mensagem = IIf(IsNothing(.Rule_Alias), "", .Rule_Alias)
                        End With
                    End If

                    If Me.Owner IsNot Nothing Then
                        If (CDbl((IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0))) > 0) Then
                            If Me.Owner.Name = GetType(Frm_Movimento_Ponto_Notavel_Dmv).Name Then
                                ' The owner's id field is set before the owner's search method is
                                ' called, so that search starts from the newly saved id.
                                Falcon_Dic.Clas_Objetos.Set_Value_Field_Id(Me.Owner, "Txt_Id_Ponto_Notavel" + pstr_mensagem, CDbl(Me.Txt_Id.Text))
                                ' Calls, by name, the owner method held in
                                ' CO_Method_Search_Default_Sub_Tables, passing the saved id and
                                ' this form's table name; the owner must expose it publicly.
                                CallByName(Me.Owner, CO_Method_Search_Default_Sub_Tables, CallType.Method, CDbl(Me.Txt_Id.Text), Me.istr_table_name)
                            End If
                        End If
                    End If

                    ' The toolbar switches to its after-save state, and new-record mode ends.
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(
                    Me,
                    Me.Tsp_Barra_Opcoes,
                    Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text,
                    True)

                    Me.ibln_ctrl_new = False

                    ' Once a record is saved, Dtp_Dt_Instalacao and Dtp_Dt_Imobilizacao can no
                    ' longer be edited from this form.
                    Me.Dtp_Dt_Instalacao.Enabled = False
                    Me.Dtp_Dt_Imobilizacao.Enabled = False

                    If Me.Owner IsNot Nothing Then
                        If Me.Owner.Name = GetType(Frm_Movimento_Ponto_Notavel_Dmv).Name Then
                            ' The close comes after the owner has received the id, so the owner
                            ' already holds the new record when FormClosing runs its own callback.
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    End If

                ElseIf pint_exe_return = 2 Then
                    ' Result 2 means the record exists but is deactivated. The default button is
                    ' No (Button2), so pressing Enter declines the reactivation.
                    If MessageBox.Show("Este registro está desativado." + vbNewLine +
                                       "Deseja reativar este registro?",
                                       Falcon_Sup.Clas_Main.Default_MessageBox_System,
                                       MessageBoxButtons.YesNo,
                                       MessageBoxIcon.Question,
                                       MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                        ' Reactivation uses pdbl_id, the id parsed before Save ran, and resets the
                        ' toolbar only when Save_Reactivate returns True.
                        If Falcon_Dic.Mod_Query.Save_Reactivate({Me.istr_table_name},
                             pdbl_id, "", "") Then

                            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(
                            Me,
                            Me.Tsp_Barra_Opcoes,
                            Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text,
                            True)

                        End If
                    End If
                End If
            End If
        Else
            ' A record with the same Txt_R_Nox and Txt_R_Noy values already exists, so nothing is
            ' saved and the user is told why.
            MessageBox.Show("Não é possível gravar este registro, pois existe um outro registro com a mesma coordenada informada!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If


    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' Exclude gets the current id, with 0 for a blank or non-numeric box. Only a True result
        ' moves the toolbar to its after-delete state, the same state Load sets when there is no
        ' owner criterion.
        If Falcon_Dic.Mod_Query.Exclude(Me, Me.istr_table_name, Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0)), "", "", True) Then

            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(
            Me,
            Me.Tsp_Barra_Opcoes,
            Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text,
            True)

        End If



    End Sub

    ''' <summary>
    ''' One handler serves five buttons. It matches the lowercased button name against manager
    ''' constants in a fixed order, and the first constant contained in the name wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click,
                                                                                                                        Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
                                                                                                                        Tsp_Barra_Opcoes_Tsb_Anterior.Click,
                                                                                                                        Tsp_Barra_Opcoes_Tsb_Proximo.Click,
                                                                                                                        Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim pstr_name_button As String = sender.Name.ToString.ToLower()

        If pstr_name_button.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            ' The search is limited by istr_criterion_owner and reports back through the method
            ' named by CO_Method_Search_Default.
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me,
                                           CO_Method_Search_Default,
                                           Me.istr_table_name,
                                           Me.istr_criterion_owner,
                                           "",
                                           Nothing,
                                           "",
                                           SS_All,
                                           False,
                                           False,
                                           False,
                                           "")
        ElseIf pstr_name_button.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next starts from the current id, or from 0 when the box is blank or non-numeric.
            Me.Localizar(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0)),
                         CO_Navigate_Next)
        ElseIf pstr_name_button.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            ' Previous falls back to 1 instead of 0: with a blank box, Next searches from 0 and
            ' Previous from 1.
            Me.Localizar(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 1)),
                         CO_Navigate_Previous)
        ElseIf pstr_name_button.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last ignore the current id and always pass 0, leaving the direction to the
            ' navigate constant.
            Me.Localizar(0,
                         CO_Navigate_First)
        ElseIf pstr_name_button.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Me.Localizar(0,
                         CO_Navigate_Last)
        End If

        pstr_name_button = Nothing


    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        ' Prints the listing for this form's table through the BD_Falcon connection of Integracao,
        ' with an empty filter.
        Falcon_Rel.mod_Impressao.Imprimir_Listagem_Cadastros(Me,
                                                             Falcon_Sup.Clas_Main.Integracao.BD_Falcon,
                                                             Me.istr_table_name,
                                                             "",
                                                             False)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Atualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Atualizar.Click

        ' Refresh needs a positive id: a box holding "0", "-3" or "abc" shows a message instead.
        ' The text itself is handed to Localizar, which converts it implicitly.
        If CDbl((IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0))) > 0 Then
            Me.Localizar(Me.Txt_Id.Text,
                         Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        Else
            MessageBox.Show("Você precisa ter um ponto notável informado!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If


    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.Click,
                                                                                                                          Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.Click,
                                                                                                                          Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao.Click,
                                                                                                                          Tsp_Barra_Opcoes_Tsb_Un_Consumidor.Click,
                                                                                                                          Tsp_Barra_Opcoes_Tsb_Un_Transformador.Click,
                                                                                                                          Tsp_Barra_Opcoes_Tsb_Un_Seccionador.Click,
                                                                                                                          Tsp_Barra_Opcoes_Tsb_Un_Regulador.Click,
                                                                                                                          Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo.Click

        ' One handler serves every related-list button; which list opens is left to
        ' Call_Form_List, which receives the button that was clicked.
        Dim pobj_parameters As New Falcon_Dic.Clas_Forms.Call_Forms

        ' The button is disabled while the list opens so a second click cannot open it twice.
        ' DoEvents repaints the toolbar so the disabled state shows before the call.
        sender.Enabled = False

        System.Windows.Forms.Application.DoEvents()

        ' The list receives the current record's id, or 0 when Txt_Id is blank or non-numeric.
        pobj_parameters.Id = Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0))
        Call Mod_Forms.Call_Form_List(Me, sender, pobj_parameters)

        ' The button is enabled again and the toolbar repainted once Call_Form_List returns.
        sender.Enabled = True

        System.Windows.Forms.Application.DoEvents()

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Estruturas_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Usuo_Mutuo.Click,
                                                                                                                                  Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Protecoes.Click,
                                                                                                                                  Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Estruturas.Click

        Dim pobj_parameters As New Falcon_Dic.Clas_Forms.Call_Forms

        ' The id is fixed at 0 so the opened form does not load one record; instead it is limited
        ' by a criterion built from this record's id.
        pobj_parameters.Id = 0
        ' A blank or non-numeric id falls back to 0, as in the other handlers.
        pobj_parameters.Criterion_Owner = Falcon_Dic.Mod_Business_Rules.Get_Criterion_Notable_Point_Strucutre(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0)))
        ' Call_Form opens a single form, unlike the Call_Form_List used by the related-list
        ' buttons above.
        Call Mod_Forms.Call_Form(Me, sender, pobj_parameters)

    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Double-clicking the status bar shows the audit trail for this table and the current id,
        ' with 0 when the box is blank or non-numeric.
        Falcon_Sup.Mod_Head.Visualize_Audit(Me,
                                            Me.istr_table_name,
                                            Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0)),
                                            "")

    End Sub

    ''' <summary>
    ''' Public, so other code can start a lookup as if the button were clicked. Tables that pass
    ''' Valid_Table_Cep are searched with a criterion from Get_Criterion_Query_Address, built from
    ''' this form and the button name; all other tables are searched with no criterion.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Localiza_Distribuidora.Click,
                                                                                   Btn_Localiza_Regiao.Click,
                                                                                   Btn_Localiza_Proprietario.Click,
                                                                                   Btn_Localiza_Cep_Uf.Click,
                                                                                   Btn_Localiza_Tipo_Ponto_Notavel.Click,
                                                                                   Btn_Localiza_Tipo_Instalacao.Click,
                                                                                   Btn_Localiza_Situacao_Ponto_Notavel.Click,
                                                                                   Btn_Localiza_Conjunto_Eletrico.Click,
                                                                                   Btn_Localiza_Caracteristica.Click,
                                                                                   Btn_Localiza_Cep_Logradouro.Click,
                                                                                   Btn_Localiza_Cep_Bairro.Click,
                                                                                   Btn_Localiza_Cep_Distrito.Click,
                                                                                   Btn_Localiza_Cep_Cidade.Click

        If Falcon_Dic.Clas_Objetos.Valid_Table_Cep(Falcon_Sup.Mod_Head.Normalize_Table_Name_Special(sender.Name.ToString)) Then
            Falcon_Dic.Clas_Objetos.Search_Sub_Table_Click(Me,
                                                           sender,
                                                           Falcon_Dic.Clas_Objetos.Get_Criterion_Query_Address(Me,
                                                                                                               sender.Name),
                                                           "",
                                                           "",
                                                           False)
        Else
            Falcon_Dic.Clas_Objetos.Search_Sub_Table_Click(Me,
                               sender,
                               "",
                               "",
                               "",
                               False)
        End If

        ' After a lookup on the CO_Table_Caracteristica table, Load_Dados_Caracteristica runs so
        ' the fields that depend on the chosen value are reloaded.
        If Falcon_Sup.Mod_Head.Normalize_Table_Name_Special(sender.Name.ToString) = Falcon_Dic.Clas_Objetos.CO_Table_Caracteristica Then
            Me.Load_Dados_Caracteristica()
        End If

    End Sub

    ''' <summary>
    ''' Each registration button opens the form for its related table, preloaded with the id typed
    ''' in that table's id box.
    ''' </summary>
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cadastro_Situacao_Ponto_Notavel.Click,
                                                                                                         Btn_Cadastro_Distribuidora.Click,
                                                                                                         Btn_Cadastro_Regiao.Click,
                                                                                                         Btn_Cadastro_Proprietario.Click,
                                                                                                         Btn_Cadastro_Cep_Uf.Click,
                                                                                                         Btn_Cadastro_Tipo_Ponto_Notavel.Click,
                                                                                                         Btn_Cadastro_Tipo_Instalacao.Click,
                                                                                                         Btn_Cadastro_Conjunto_Eletrico.Click,
                                                                                                         Btn_Cadastro_Caracteristica.Click,
                                                                                                         Btn_Cadastro_Cep_Logradouro.Click,
                                                                                                         Btn_Cadastro_Cep_Bairro.Click,
                                                                                                         Btn_Cadastro_Cep_Distrito.Click,
                                                                                                         Btn_Cadastro_Cep_Cidade.Click

        Dim pobj_parameters As New Falcon_Dic.Clas_Forms.Call_Forms
        Dim pobj_sub_table_id As TextBox = Nothing

        ' The id box is found by replacing CO_Button_Registration with CO_TextBox_Id in the
        ' button's name, searching nested controls as well. If several controls match, the last
        ' one found is kept.
        For Each pobj_controller As TextBox In Me.Controls.Find(sender.Name.ToString.Replace(Falcon_Dic.Clas_Objetos.CO_Button_Registration,
                                                                                             Falcon_Dic.Clas_Objetos.CO_TextBox_Id),
                                                                True)
            With pobj_controller
                If TypeOf pobj_controller Is TextBox Then
                    pobj_sub_table_id = pobj_controller
                End If
            End With
        Next

        ' A matching text box must exist: with none found, pobj_sub_table_id stays Nothing and
        ' reading its Text raises NullReferenceException. A non-numeric value becomes 0.
        pobj_parameters.Id = IIf(IsNumeric(pobj_sub_table_id.Text), pobj_sub_table_id.Text, 0)

        ' Opens the related table's form with that id, so a filled id box opens on that record.
        Call Mod_Forms.Call_Form(Me,
                                 sender,
                                 pobj_parameters)

    End Sub

End Class
