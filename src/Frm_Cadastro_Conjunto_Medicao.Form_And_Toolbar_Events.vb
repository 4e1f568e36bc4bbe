' Handles the life cycle, keyboard shortcuts and toolbar actions of this registration form. Every
' database operation is passed to shared library routines, keyed by istr_Table_Name and the
' numeric value of Txt_Id. Load places the form against its owner, sets the toolbar state through
' Rule_Button_Registration_Default and, when idbl_Ctrl_Ids is positive, loads that record through
' Localizar. The key handlers never act directly: each shortcut calls PerformClick on a toolbar
' button only when that button is enabled (for most keys it must also be visible), so the button's
' own Click handler decides the outcome. After save, delete and new actions the toolbar is reset
' with the clicked button's caption. Closing notifies the owner through a late-bound call, and the
' form then disposes itself.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Conjunto_Medicao
    Inherits System.Windows.Forms.Form

#Region "Standard Controls Event"

    ''' <summary>
    ''' Resets every sub-table lookup group on the form. For each Txt_Id_ box,
    ''' Get_Control_Fields_Sub_Tables collects the controls tied to that box's name, and
    ''' Fill_Fields_Value_Default fills them with defaults. The Format_Number_Tag calls then prepare
    ''' the numeric value boxes so they come up empty. The New toolbar handler calls this when the
    ''' button caption after the toolbar reset is not CO_Rule_New.
    ''' </summary>
    Private Sub Initialize_Value_Default()

        '-----------------------------------------------------------------------------------------------
        '   Limpar campos de Subtabelaa da tela
        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Conjunto_Medicao, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Conjunto_Medicao.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Local_Instalacao, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Local_Instalacao.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Classe_Tensao, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Classe_Tensao.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Meio_Isolante, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Meio_Isolante.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Tensao, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Tensao.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Relacao_Corrente, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Relacao_Corrente.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Relacao_Transformacao, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Relacao_Transformacao.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Grupo_Tensao, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Grupo_Tensao.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Unidade, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Unidade.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Situacao_Conjunto_Medicao, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Situacao_Conjunto_Medicao.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Posicao_Conjunto_Medicao, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Posicao_Conjunto_Medicao.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Classe_Exatidao, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Classe_Exatidao.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Distribuidora, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Distribuidora.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Conjunto_Eletrico, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Conjunto_Eletrico.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Subestacao, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Subestacao.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Alimentador, _
                                     Get_Control_Fields_Sub_Tables(Me, Txt_Id_Alimentador.Name, True), _
                                     Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Proprietario, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Proprietario.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Regiao, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Regiao.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Instalacao, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Instalacao.Name, True), _
                                       Nothing)

        Call Fill_Fields_Value_Default(Txt_Id_Fabricante, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Fabricante.Name, True), _
                                       Nothing)

        '-----------------------------------------------------------------------------------------------
        '   Definir quais campos de valor devem surgir vazios
        Call Format_Number_Tag(Txt_Vl_Tipo_Classe_Tensao)
        Call Format_Number_Tag(Txt_Vl_Tipo_Tensao)
        Call Format_Number_Tag(Txt_Massa)
        Call Format_Number_Tag(Txt_D_Nox)
        Call Format_Number_Tag(Txt_D_Noy)
        Call Format_Number_Tag(Txt_D_Angulo)
        Call Format_Number_Tag(Txt_F_Nox)
        Call Format_Number_Tag(Txt_F_Noy)
        Call Format_Number_Tag(Txt_T_Nox)
        Call Format_Number_Tag(Txt_T_Noy)
        Call Format_Number_Tag(Txt_T_Angulo)

    End Sub

    ''' <summary>
    ''' Steps run in order: position from the owner, toolbar state, editability of the Ponto_Notavel
    ''' box, then loading idbl_Ctrl_Ids through Localizar. The Ponto_Notavel check therefore reads
    ''' the F_Nox/F_Noy text as it stands before that load. The icon is copied from any owner, not
    ''' only from list forms.
    ''' </summary>
    Private Sub Frm_Cadastro_Conjunto_Medicao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '-----------------------------------------------------------------------------------------------
        '   Posicionar Formulário
        If Not Me.Owner Is Nothing Then

            '   Definir os itens do Form de acordo com FORM_LIST
            Me.Icon = Me.Owner.Icon

            ' Only owners whose name contains CO_Form_List_Prefix cause centring. The extra 30
            ' pixels then move the form down from the centred spot; for example, a centred Top of
            ' 200 becomes 230.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Call Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If

        End If

        '-----------------------------------------------------------------------------------------------
        '   Travar o botão de excluir
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' With no owner criterion, the toolbar is set through the same rule used after a real
            ' delete. With a criterion, the id box is locked so the user cannot type a different
            ' key.
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If

        '   Habilitar/desabilitar o botão de ponto notavel
        If Not  CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) = 0 OrElse _
               Not  CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) = 0 Then
            ' The box is editable only when F_Nox or F_Noy holds a non-zero number, and
            ' non-numeric or empty text counts as 0. For example, an empty F_Nox and an F_Noy of
            ' "12.5" give 0 and 12.5, so the box opens with the normal window colour.
            Txt_Id_Ponto_Notavel.ReadOnly = False
            Txt_Id_Ponto_Notavel.BackColor = SystemColors.Window
        Else
            ' Both values are zero or non-numeric, so the box is locked and shown in the
            ' button-face colour.
            Txt_Id_Ponto_Notavel.ReadOnly = True
            Txt_Id_Ponto_Notavel.BackColor = SystemColors.ButtonFace
        End If

        '-----------------------------------------------------------------------------------------------
        '   Posiciona o cursor na tabela conforme o id passado
        If idbl_Ctrl_Ids > 0 Then Call Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)

    End Sub

    ''' <summary>
    ''' Brings the calling form back to the front once this one has closed.
    ''' </summary>
    Private Sub Frm_Cadastro_Conjunto_Medicao_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        '   Voltar para tela que chamou
        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()

        ' Disposing here releases the form's resources, so this instance cannot be shown again
        ' after it closes.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' If istr_Method_Exclude_Form_List holds a method name, that method is called on the owner
    ''' through CallByName, with this form as its single argument. The owner must expose a public
    ''' method of exactly that name taking one parameter, or the late-bound call raises an error
    ''' while the form closes. A blank name skips the call.
    ''' </summary>
    Private Sub Frm_Cadastro_Conjunto_Medicao_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        '   Voltar para tela que chamou
        If Not Me.Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then _
            CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)

    End Sub

    ''' <summary>
    ''' Handles Ctrl shortcuts on key release, and only when neither Alt nor Shift is held. Up,
    ''' Left, Right and Down map to First, Previous, Next and Last, and these check only Enabled.
    ''' Ctrl+F3 also requires the Find button to be visible. Form-level key events see keys typed in
    ''' child controls only when the form's KeyPreview is on.
    ''' </summary>
    Private Sub Frm_Cadastro_Conjunto_Medicao_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        '-----------------------------------------------------------------------------------------------
        '   Teclas de Atalho com a combinação CTRL + ....
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then

                Select Case e.KeyCode

                    Case Is = Keys.Up
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                    Case Is = Keys.Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()

                    Case Is = Keys.Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                    Case Is = Keys.Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                    Case Is = Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible _
                                Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                End Select

            End If
        End If

    End Sub

    ''' <summary>
    ''' Dispatches shortcuts to toolbar buttons. ibln_control_search stays False while a shortcut
    ''' runs, so anything reading it during a triggered click sees False. Unlike KeyUp, the Ctrl
    ''' branch does not exclude Alt or Shift, so Ctrl+Shift+S still saves.
    ''' </summary>
    Private Sub Frm_Cadastro_Conjunto_Medicao_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        '-----------------------------------------------------------------------------------------------
        '   Teclas de Atalho com a combinação CTRL + ....
        If e.Control Then

            ibln_control_search = False
            Select Case e.KeyCode

                Case Is = Keys.A
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Atualizar.Visible _
                        Then Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()

                Case Is = Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible _
                        Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Is = Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible _
                        Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Is = Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible _
                        Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Is = Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible _
                        Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Is = Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible _
                        Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                ' Ctrl+B and Ctrl+P are suppressed without any action, so the focused control
                ' never receives them.
                Case Is = Keys.B
                    e.SuppressKeyPress = True

                Case Is = Keys.P
                    e.SuppressKeyPress = True

                ' Ctrl+F behaves like Escape. While Close is disabled it clicks New when New is
                ' enabled and visible; otherwise it closes the form.
                Case Is = Keys.F
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then _
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' These Ctrl keys have empty cases: nothing runs and the keystroke is not
                ' suppressed, so it still reaches the focused control.
                Case Is = Keys.C

                Case Is = Keys.D

                Case Is = Keys.G

                Case Is = Keys.H

                Case Is = Keys.M

                Case Is = Keys.O

            End Select
            ' Restored after every Ctrl key, including keys that match no case.
            ibln_control_search = True

        Else
            ' Plain keys are handled only without Alt or Shift. The function keys mirror the Ctrl
            ' shortcuts: F2 is New, F3 Find, F5 Refresh, F6 Save, F7 Print and F8 Delete.
            If Not e.Alt AndAlso Not e.Shift Then

                '-----------------------------------------------------------------------------------------------
                '   Teclas de Atalho com a combinação de teclado simples 
                ibln_control_search = False
                Select Case e.KeyCode

                    Case Is = Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then _
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Case Is = Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible _
                            Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    Case Is = Keys.F5
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Atualizar.Visible _
                            Then Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()

                    Case Is = Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible _
                            Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    Case Is = Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible _
                            Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    Case Is = Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible _
                            Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    ' F11 and F12 call Execute_Capture with the matching button instead of
                    ' clicking it, still only when that button is enabled and visible.
                    Case Is = Keys.F11
                        e.SuppressKeyPress = True
                        If Btn_No_Fonte.Enabled AndAlso Btn_No_Fonte.Visible _
                            Then Call Execute_Capture(Btn_No_Fonte)

                    Case Is = Keys.F12
                        e.SuppressKeyPress = True
                        If Btn_No_Desenho.Enabled AndAlso Btn_No_Desenho.Visible _
                            Then Call Execute_Capture(Btn_No_Desenho)

                    Case Is = Keys.Escape
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then _
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    ' Enter moves focus forward to the next tab stop, including nested controls,
                    ' without wrapping from the last control back to the first.
                    ' ibln_control_search is set True before the focus change, so handlers fired
                    ' by that change see True.
                    Case Is = Keys.Enter, Keys.Return
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    ' F4, F9 and F10 have no action and are not suppressed.
                    Case Is = Keys.F4

                    Case Is = Keys.F9

                    Case Is = Keys.F10

                End Select
                ibln_control_search = True
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs the toolbar rule for New first, then branches on the sender's caption as it reads after
    ''' that call. The caption is lower-cased with the &amp; accelerator removed, so "&amp;Abc"
    ''' becomes "abc". If it differs from CO_Rule_New, the sub-table fields are cleared and focus
    ''' goes to Txt_Sigla. If it matches, focus goes to Txt_Id. Either focus step is skipped when
    ''' its box is disabled.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)

        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then

            '-----------------------------------------------------------------------------------------------
            '   Limpar campos de Subtabelas da tela
            Call Initialize_Value_Default()

            '   Foca no campo da sigla do conjunto medição
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()

        Else

            '   Foca no campo do id da tabela
            If Txt_Id.Enabled Then Txt_Id.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Saves the form contents through Save, sending an empty or non-numeric Txt_Id as id 0. Return
    ''' code 1 resets the toolbar as after a save. Code 2 means the record is deactivated, and the
    ''' user is asked whether to reactivate it, with No as the default. Any other code leaves the
    ''' toolbar as it is.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim icont_Return_Code As Integer = -1
        ' IIf evaluates both branches, and the chosen value is converted to Double, so "42" gives
        ' 42 and "abc" gives 0.
        Dim idbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        '-----------------------------------------------------------------------------------------------
        '   Verificar se ocorreu algum erro na tabela ao salvar
        icont_Return_Code = Save(Me, _
                                 istr_Table_Name, _
                                 idbl_Id, False, Nothing, Nothing, Nothing, Nothing, _
                                 "", "", True)

        '-----------------------------------------------------------------------------------------------
        '   Mudar um ícone na barra de status e no botão salvar na barra de 
        If icont_Return_Code = 1 Then

            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)

        ElseIf icont_Return_Code = 2 Then

            If MessageBox.Show("Este registro está desativado." & ControlChars.NewLine & _
                               "Deseja reativar este registro?", _
                               Default_MessageBox_System, _
                               MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Question, _
                               MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes _
                                    Then
                ' The table name is passed as a one-element array. The toolbar is reset only when
                ' Save_Reactivate reports success.
                If Save_Reactivate({istr_Table_Name}, idbl_Id, "", "") Then Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Deletes the record whose id is in Txt_Id, or id 0 when the text is not numeric. The toolbar
    ''' is reset for Delete only when Exclude returns True.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        '-----------------------------------------------------------------------------------------------
        '   Excluir Registro da Tabela
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then _
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)

    End Sub

    ''' <summary>
    ''' One handler serves Find and the four navigation buttons. The lower-cased sender name is
    ''' tested for the CO_Btn_Manager_ constants in the order below, so the first constant found in
    ''' the name decides the action. Next and Previous start from the current Txt_Id, falling back
    ''' to 0 for Next and 1 for Previous when the text is not numeric. First and Last pass 0 as the
    ''' start id.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim istr_Button_Name As String

        istr_Button_Name = sender.Name.ToString.ToLower

        If istr_Button_Name.Contains(CO_Btn_Manager_Search) Then

            '-----------------------------------------------------------------------------------------------
            '   Visualizar a pesquisa
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf istr_Button_Name.Contains(CO_Btn_Manager_Next) Then

            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)

        ElseIf istr_Button_Name.Contains(CO_Btn_Manager_Previous) Then

            Call Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)

        ElseIf istr_Button_Name.Contains(CO_Btn_Manager_First) Then

            Call Localizar(0, CO_Navigate_First)

        ElseIf istr_Button_Name.Contains(CO_Btn_Manager_Last) Then

            Call Localizar(0, CO_Navigate_Last)

        End If

        istr_Button_Name = Nothing

    End Sub

    ''' <summary>
    ''' Prints the record listing for istr_Table_Name from the BD_Falcon integration database.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        Call Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_Table_Name, "", False)

    End Sub

    ''' <summary>
    ''' Reloads the current record when Txt_Id holds a positive number. CDbl on the raw text is
    ''' reached only after IsNumeric has passed, so it cannot fail on letters. An empty,
    ''' non-numeric, zero or negative id shows an information message instead.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Atualizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Atualizar.Click

        If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) > 0 Then
            Call Localizar(CDbl(Txt_Id.Text), CO_Navigate_Broad)
        Else
            MessageBox.Show("Você precisa ter uma unidade consumidora informada!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' Double-clicking the status bar opens the audit view for the current record, using id 0 when
    ''' Txt_Id is not numeric.
    ''' </summary>
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        Call Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")

    End Sub

#End Region

#Region "Sub Tabelas"

    ''' <summary>
    ''' A single handler serves all the sub-table lookup buttons. The clicked button reaches
    ''' Search_Sub_Table_Click as sender, and it is the only argument that differs between buttons.
    ''' The handler is Public, so other code can also call it with a button as sender.
    ''' </summary>
    Public Sub Btn_Localiza_Sub_Tabelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Localiza_Tipo_Conjunto_Medicao.Click, Btn_Localiza_Situacao_Conjunto_Medicao.Click, Btn_Localiza_Posicao_Conjunto_Medicao.Click, _
        Btn_Localiza_Tipo_Classe_Exatidao.Click, Btn_Localiza_Tipo_Instalacao.Click, Btn_Localiza_Proprietario.Click, Btn_Localiza_Material_Almox.Click, _
        Btn_Localiza_Relacao_Corrente.Click, Btn_Localiza_Relacao_Transformacao.Click, Btn_Localiza_Tipo_Grupo_Tensao.Click, Btn_Localiza_Tipo_Tensao.Click, _
        Btn_Localiza_Tipo_Classe_Tensao.Click, Btn_Localiza_Tipo_Meio_Isolante.Click, Btn_Localiza_Fabricante.Click, Btn_Localiza_Tipo_Unidade.Click, _
        Btn_Localiza_Tipo_Local_Instalacao.Click, Btn_Localiza_Relacao_Tensao.Click

        Call Search_Sub_Table_Click(Me, sender, "", "", "", False)

    End Sub

#End Region

End Class
