' A Windows Forms screen for maintaining one table of voltage types, with an id, a numeric value
' and a description that is filled in from the value in V or kV. The constructor works out the
' table and optional view names, takes the caller's parameters and loads the searchable field
' list; Load then sets up the toolbar and, when an id was passed in, loads that record. Toolbar
' buttons, keyboard shortcuts and field focus events all end in the shared library calls (Search,
' Save, Exclude, Rule_Button_Registration_Default). The flag ibln_control_search is shared by
' these paths: it is cleared while a shortcut or a search runs, so the focus and text handlers
' stay idle until it is set again.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Mod_Query

Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main

Imports Falcon_Rel.mod_Impressao
Partial Public Class Frm_Cadastro_Tipo_Tensao

    ''' <summary>
    ''' Filter passed in by the calling form; when it is not empty, Txt_Id stays disabled and it is
    ''' handed to every search.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded or last seen when Txt_Id got focus; Txt_Id_LostFocus compares
    ''' against it so an id is not searched twice.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' When False, the focus and text handlers do nothing; KeyDown and Localizar clear it while
    ''' they work and set it back to True at the end.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, called through CallByName while this form is closing.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls bound to table or view columns; built once in Initialize_Controls and passed to
    ''' every Search call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        MyBase.New()

        Me.InitializeComponent()

        '//Construi o nome da tabela
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The backquotes are stripped from the table name before "vw_" is prefixed, so the view
        ' name carries only one pair of quotes.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        If Not Valid_Table_Exists(istr_View_Name, "") Then
            ' With no view in the database the name is cleared, and Initialize_Controls and
            ' Localizar fall back to the table.
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then

            ' IIf turns a Nothing from the caller into an empty string, so later .Trim() calls on
            ' these fields cannot fail on Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' The owner-specific toolbar setup runs only when a positive id was passed; Load then
            ' uses that id to open the record.
            If Parameters_Forms.Id > 0 Then

                idbl_Ctrl_Ids = Parameters_Forms.Id

                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        ' Search field list and decimal formats are loaded before the constructor returns, so
        ' ICtrl_Fields_Control_Search is set when Localizar passes it on.
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()

        ' Field controls are looked up by the view name when one exists, else by the table name,
        ' in both cases without backquotes.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

        ' The decimal formats are read from the table with its backquotes, not from the view.
        Set_Format_Field_Decimal(Me, istr_Table_Name)

    End Sub

    Private Sub Frm_Cadastro_Tipo_Tensao_Load(sender As Object, e As EventArgs) Handles Me.Load

        '//Redimensiona a form
        If Not Me.Owner Is Nothing Then

            Me.Icon = Me.Owner.Icon

            ' Only when the owner is a list form, as matched by CO_Form_List_Prefix, is this form
            ' centred on it and then moved 30 pixels down.
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Call Center_Form_By_Owner(Me, Owner)

                Me.Top = Me.Top + 30
            End If

        End If

        ' With no owner filter the toolbar gets its default state as after a delete; with a
        ' filter, the id is locked to the owner's record.
        If istr_Criterion_Owner.Trim().Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        '//Carrega o registro da pesquisa
        If idbl_Ctrl_Ids > 0 Then
            ' Runs after the toolbar setup, so the search result can change button states again.
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Tensao_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If

        ' The form disposes itself once closed, so an instance cannot be shown again after
        ' closing.
        Me.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Tipo_Tensao_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Not Me.Owner Is Nothing Then
            ' CallByName is late-bound: the method is found by name on the owner at run time, and
            ' this form is passed as its one argument.
            If istr_Method_Exclude_Form_List.Trim().Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ctrl+arrow moves through records and Ctrl+F3 opens the search. A form's KeyUp and KeyDown
    ''' only see keys typed in child controls when KeyPreview is on.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Tensao_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If e.Control Then
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    '//Ctrl + Cima
                    Case Keys.Up

                        ' Each key is suppressed before the button check, so it is eaten even when
                        ' the button is disabled.
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                        '//Ctrl + Esquerda
                    Case Keys.Left

                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                        '//Ctrl + Direita
                    Case Keys.Right

                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                        '//Ctrl + Baixo
                    Case Keys.Down

                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case Keys.F3

                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                        End If

                End Select

            End If

        End If

    End Sub

    ''' <summary>
    ''' Ctrl+letter shortcuts and plain function keys map onto toolbar buttons. Each one acts only
    ''' when its button is enabled and, in most cases, visible.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Tensao_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.Control Then

            ' Clearing the flag before PerformClick keeps any focus changes a button causes from
            ' starting a search or reformatting fields.
            ibln_control_search = False

            Select Case e.KeyCode

                ' Ctrl+A is swallowed without any action.
                Case Keys.A

                    e.SuppressKeyPress = True

                Case Keys.N

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    End If

                Case Keys.S

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    End If

                Case Keys.E

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    End If

                Case Keys.L

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.I

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    End If

                Case Keys.B

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                        End If
                    End If

                Case Keys.P

                    e.SuppressKeyPress = True

                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    End If

                ' Ctrl+C, Ctrl+D, Ctrl+G, Ctrl+H, Ctrl+M and Ctrl+O match empty cases, so they are
                ' not suppressed and reach the focused control.
                Case Keys.C

                Case Keys.D

                Case Keys.F

                    e.SuppressKeyPress = True

                    ' Ctrl+F, like Escape, closes the form when the Close button is enabled and
                    ' otherwise acts as the New button.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then

                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        End If

                    Else

                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    End If

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select

            ibln_control_search = True

        Else

            If e.Alt = False AndAlso e.Shift = False Then

                ' Alt and Shift combinations skip this block and leave the flag as it is.
                ibln_control_search = False

                Select Case e.KeyCode

                    '//F2
                    Case Keys.F2

                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        End If

                        '//F3
                    Case Keys.F3

                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                        End If

                        '//F5
                    Case Keys.F5

                        ' F5, F11 and F12 are swallowed without any action.
                        e.SuppressKeyPress = True

                        '//F6
                    Case Keys.F6

                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                            End If
                        End If

                        '//F7
                    Case Keys.F7

                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                            End If
                        End If

                        '//F8
                    Case Keys.F8

                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                            End If
                        End If

                        '//F10
                    Case Keys.F10

                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                            End If
                        End If

                        '//F11
                    Case Keys.F11

                        e.SuppressKeyPress = True
                        '//F12
                    Case Keys.F12

                        e.SuppressKeyPress = True
                        '//Fechar ou Novo
                    Case Keys.Escape
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then
                                If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                    Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                                End If
                            End If
                        Else

                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                        End If

                    Case Keys.Enter

                        ' The flag is set back before the focus moves, so Enter acts like Tab:
                        ' leaving Txt_Id runs its LostFocus search and leaving Txt_Valor reformats
                        ' it.
                        ibln_control_search = True

                        e.SuppressKeyPress = True

                        SelectNextControl(ActiveControl, True, True, True, False)

                        '//F4
                    Case Keys.F4

                        '//F9
                    Case Keys.F9

                End Select

                ' Also reached for keys that match no case, so the flag is always restored after
                ' this block.
                ibln_control_search = True

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The caption is read after Rule_Button_Registration_Default has run and is compared in
        ' lower case without the & mnemonic. A match with CO_Rule_New puts focus on Txt_Id;
        ' otherwise focus goes to Txt_Valor and its number format is reapplied.
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then

            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If

        Else

            If Txt_Valor.Enabled Then
                Txt_Valor.Focus()
            End If

            Format_Number_Tag(Txt_Valor)

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim int_Result As Integer = -1
        ' A non-numeric id becomes 0 for Save.
        Dim dbl_Register As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        int_Result = Save(Me, istr_Table_Name, dbl_Register, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' A result of 1 is a completed save. A result of 2 leads to a prompt saying the record is
        ' deactivated and asking whether to reactivate it, with No as the default button.
        If int_Result = 1 Then

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf int_Result = 2 Then

            If MessageBox.Show("Este registro está desativado." & vbNewLine &
                               "Deseja reativar este registro?", Default_MessageBox_System,
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                                MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                '//Reativa o Registro Atual
                If Save_Reactivate({istr_Table_Name}, dbl_Register, "", "") Then

                    ' The toolbar is reset only if the reactivation succeeds; on No or failure the
                    ' form stays as it was.
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                End If

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' The toolbar is reset only when Exclude returns True.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        End If

    End Sub

    ''' <summary>
    ''' One handler serves five buttons and picks the action from the lower-cased button name; the
    ''' first matching constant wins, so the order of the tests matters.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim str_Calling_This_Subroutine As String = sender.Name.ToString.ToLower

        '//Chamando pela função localizar
        If str_Calling_This_Subroutine.Contains(CO_Btn_Manager_Search) Then

            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

            '//Chamando pela função localizar próximo registro
        ElseIf str_Calling_This_Subroutine.Contains(CO_Btn_Manager_Next) Then

            ' A non-numeric id is sent as 0 for the next record and as 1 for the previous one.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)

            '//Chamando pela função localizar registro anterior
        ElseIf str_Calling_This_Subroutine.Contains(CO_Btn_Manager_Previous) Then

            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)

            '//Chamando pela função localizar primemiro registro
        ElseIf str_Calling_This_Subroutine.Contains(CO_Btn_Manager_First) Then

            ' First and last ignore the current id and always pass 0.
            Localizar(0, CO_Navigate_First)

            '//Chamando pela função localizar último registro
        ElseIf str_Calling_This_Subroutine.Contains(CO_Btn_Manager_Last) Then

            Localizar(0, CO_Navigate_Last)

        End If

        str_Calling_This_Subroutine = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        If IsNumeric(Txt_Id.Text) Then
            ' A string compared with a number is converted to a number, so only a positive numeric
            ' id is marked as default.
            If Txt_Id.Text > 0 Then
                Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        ' A configuration dialog opened modally, with this form as its owner.
        Dim Frm As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        Frm.ShowDialog(Me)
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Opens the audit view for the current record, or for id 0 when the box does not hold a
        ' number.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")

    End Sub

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus

        '//Só procura se o componente estiver selecionado
        If ibln_control_search Then

            ' A positive id that differs from the one seen on focus starts a search. For example,
            ' focus on 5, type 7 and leave: Localizar(7) runs, while leaving 5 unchanged does
            ' nothing.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then

                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Localizar(sender.Text)
                End If

            Else

                If sender.Text.ToString.Trim.Length = 0 Then
                    ' An empty box becomes "0"; zero, negative or other non-numeric text is left
                    ' as it is.
                    sender.Text = "0"
                End If

            End If

        End If

    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus

        '//Só procura se o componente estiver selecionado
        If ibln_control_search Then

            sender.SelectAll()

            ' Remembers the id on entry so LostFocus can tell whether the user changed it.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)

        End If

    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress

        ' Keys that are not integer digits are filtered here, so Txt_Id normally holds whole
        ' numbers.
        Integer_Only(e.KeyChar, ControlChars.NullChar)

    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Unlike the form-level F3, this does not check whether the Localizar button is
            ' enabled or visible.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

    Private Sub Other_Fields_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus

        If ibln_control_search Then
            sender.SelectAll()
        End If

    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus

        If ibln_control_search Then
            ' Get_First_ToUpper is applied to the description when it loses focus, unless a search
            ' or shortcut is running.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If

    End Sub

    Private Sub Txt_Valor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Valor.KeyPress

        ' KeyPress fires before the key reaches the text, so this Self_Description call sees the
        ' old value; TextChanged updates it with the new one.
        Decimal_Only(sender, e, 19, 2)

        Call Self_Description()

    End Sub

    Private Sub Txt_Valor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor.LostFocus

        If ibln_control_search Then
            Format_Number_Tag(sender)

            Call Self_Description()
        End If

    End Sub

    Private Sub Txt_Valor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor.GotFocus

        If ibln_control_search Then
            ' On entry the formatted text goes back to a plain number for editing (for example
            ' "1,000.00" becomes "1000" under a culture that uses those separators); LostFocus
            ' formats it again.
            sender.Text = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))

            sender.SelectAll()

            Call Self_Description()
        End If

    End Sub

    Private Sub Txt_Valor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Valor.TextChanged

        If ibln_control_search Then
            Self_Description()
        End If

    End Sub

    ''' <summary>
    ''' Overwrites Txt_Descricao from Txt_Valor whenever the value is numeric; non-numeric text
    ''' leaves the description unchanged.
    ''' </summary>
    Private Sub Self_Description()

        If IsNumeric(Txt_Valor.Text) Then
            ' Values of 1000 and above are shown in kV with three decimals: 13800 gives "13.800
            ' kV", while 220 gives "220.00 V". The separators follow the current culture.
            If CDbl(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)) >= 1000 Then
                Txt_Descricao.Text = Format(CDbl(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)) / 1000, "#,###0.000") & " kV"
            Else
                Txt_Descricao.Text = Format(CDbl(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)), "#,##0.00") & " V"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Public, so other code can load a record by id or move through records with a Navigate_Type
    ''' constant; an empty type looks up Id directly.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        '//Local functions variables
        Dim int_Result As Integer = -1

        ' While Search fills the fields, their TextChanged and focus handlers stay idle, so
        ' Txt_Valor does not rewrite the description and Txt_Id does not start a second search.
        ibln_control_search = False

        ' Search reads from the view when one exists and always applies the owner filter.
        int_Result = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A negative result skips the toolbar update. A result of 1 records the loaded id, and 0
        ' resets Txt_Id to 0 and focuses it when it is enabled.
        If int_Result > -1 Then

            If int_Result = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf int_Result = 0 Then

                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If

            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        If istr_Criterion_Owner.Trim().Length > 0 Then
            ' The id lock for owner-filtered forms is applied again after the search and toolbar
            ' update, whatever state they left Txt_Id in.
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True

    End Sub

End Class
