' A registration form for one database table: the table name comes from the form's own name, reads
' use a "vw_" view of that table when one exists, and records are loaded by id or by
' first/previous/next/last navigation. Every action goes through a toolbar button. The keyboard
' shortcuts only click those buttons when they are enabled and visible. The shared flag
' ibln_control_search is cleared while shortcuts and lookups run, so the focus handlers on the
' text boxes do not start another lookup or reformat text, and it is set again afterwards.
' idbl_Ctrl_Ids holds the last loaded or focused id, so leaving the id box searches only when the
' typed id differs.
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados
Imports Falcon_Rel.mod_Impressao

Partial Public Class Frm_Cadastro_Tipo_Meio_Isolante

    ''' <summary>
    ''' Owner criterion given by the caller. When it is not empty, lookups and the search dialog
    ''' receive it, the id box stays disabled and Load skips the default toolbar rule.
    ''' </summary>
    Dim istr_Criterion_Owner As String = String.Empty

    ''' <summary>
    ''' Id of the record last loaded, or the id the box held when it got focus. A value above zero
    ''' set in the constructor makes Load fetch that record at once.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Starts true so the focus handlers act; it is false only while a shortcut or Localizar is
    ''' running.
    ''' </summary>
    Dim ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the owner form that FormClosing invokes with this form as its argument;
    ''' when empty, no call is made.
    ''' </summary>
    Dim istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' The table name is quoted with backticks and always used for writes (save, exclude, default,
    ''' audit, print).
    ''' </summary>
    Dim istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Becomes empty when the view does not exist; reads then fall back to the table through the
    ''' IIf checks on its length.
    ''' </summary>
    Dim istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Controls bound to the columns of the view (or the table), handed to Search so it can fill
    ''' them; built once, in the constructor.
    ''' </summary>
    Dim ICtrl_Fields_Control_Search() As Control = Nothing

#Region "Initialize_Without_Parameters"

    ''' <summary>
    ''' Parameters_Forms may be Nothing, in which case the form opens with no criterion, no preset
    ''' id and no close callback.
    ''' </summary>
    Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        ' For example, if the normalized form name were abc, the table would be "`abc`", and the
        ' backticks are stripped before the prefix so the view becomes "`vw_abc`".
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        If Not Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        ' Adicione quaisquer inicializações após a chamada InitializeComponent().
        If Not IsNothing(Parameters_Forms) Then
            ' Nothing is turned into an empty string so that later .Trim calls on these fields
            ' never meet a null.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive id is kept. In that case the toolbar is prepared for the owner
            ' criterion, and Load then searches this id.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If

        End If


        ' Runs on the UI thread, so ICtrl_Fields_Control_Search is filled before Load searches.
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()

        ' Column names come from the view when it exists, otherwise from the table, with backticks
        ' removed in both cases.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

    End Sub

#End Region

#Region "Form_Manipulation"

    ''' <summary>
    ''' Takes the owner's icon. When the owner's name contains the list prefix, the form is centred
    ''' on the owner and then moved 30 pixels down. After that it applies the toolbar setup and
    ''' loads the preset id, if there is one.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Meio_Isolante_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If MyBase.Owner IsNot Nothing Then

            MyBase.Icon = MyBase.Owner.Icon

            If MyBase.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, MyBase.Owner)
                Me.Top = Me.Top + 30
            End If

        End If

        If istr_Criterion_Owner.Trim.Length = 0 Then ' Caso o cadastro não tenha um criterio de obrigação será executado o padrão 
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else

            ' With an owner criterion the record id is fixed, so typing another id is blocked.
            Txt_Id.Enabled = False

        End If

        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids)
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Meio_Isolante_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If Not MyBase.Owner Is Nothing Then
            MyBase.Owner.BringToFront()
        End If

        Dispose()

    End Sub

    ''' <summary>
    ''' Runs before FormClosed, while the owner is still reachable. The owner is invoked late-bound
    ''' by name, so the named method must exist there and accept this form as its one argument.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Meio_Isolante_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If MyBase.Owner IsNot Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(MyBase.Owner, istr_Method_Exclude_Form_List, vbMethod, Me)
            End If
        End If

    End Sub

#End Region

#Region "Shortcut"

    ''' <summary>
    ''' Handles navigation only for Ctrl without Alt or Shift: Up goes to the first record, Left to
    ''' the previous, Right to the next and Down to the last, and F3 opens the search.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Meio_Isolante_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If (e.Control) Then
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
    ''' The flag is turned off while a shortcut clicks a button, so focus changes caused by that
    ''' click do not run an id lookup. It is turned back on at the end of each branch.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Meio_Isolante_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If (e.Control) Then
            ibln_control_search = False

            Select Case e.KeyCode

                ' Ctrl+A is only swallowed here; no button is clicked.
                Case Keys.A ' CTRL + A

                    e.SuppressKeyPress = True

                Case Keys.N ' CTRL + N 

                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case Keys.S ' CTRL + S

                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                Case Keys.E ' CTRL + E

                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                Case Keys.L ' CTRL + L

                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.I ' CTRL + I

                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                Case Keys.B ' CTRL + B

                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                    End If

                Case Keys.P ' CTRL + P

                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If

                Case Keys.F ' CTRL + F

                    e.SuppressKeyPress = True

                    ' When the close button is disabled, the same shortcut falls back to starting
                    ' a new record; Escape below follows the same rule.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' These Ctrl keys have empty cases and are neither handled nor suppressed.
                Case Keys.C ' CTRL + C
                Case Keys.D ' CTRL + D
                Case Keys.G ' CTRL + G
                Case Keys.H ' CTRL + H
                Case Keys.M ' CTRL + M
                Case Keys.O ' CTRL + O

            End Select

            ibln_control_search = True

        Else
            ' Unmodified keys map to buttons: F2 new, F3 search, F6 save, F7 print, F8 exclude and
            ' F10 default. F5, F11 and F12 are swallowed without any action.
            If Not e.Alt AndAlso Not e.Shift Then

                ibln_control_search = False

                Select Case e.KeyCode

                    Case Keys.F2 ' Tecla F2 

                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If

                    Case Keys.F3 ' Tecla F3 

                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                    Case Keys.F5 ' Tecla F5

                        e.SuppressKeyPress = True

                    Case Keys.F6 ' Tecla F6

                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If

                    Case Keys.F7 ' Tecla F7

                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If

                    Case Keys.F8 ' Tecla F8

                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If

                    Case Keys.F10 ' Tecla F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If

                    Case Keys.F11 ' Tecla "F11"

                        e.SuppressKeyPress = True

                    Case Keys.F12 ' Tecla "F12"

                        e.SuppressKeyPress = True

                    Case Keys.Escape ' Tecla Escape

                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    ' The flag is turned back on before focus moves, so the LostFocus and GotFocus
                    ' handlers raised by the move still run their lookup, selection and
                    ' formatting.
                    Case Keys.Enter ' Tecla "Enter"

                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    Case Keys.F4 ' Tecla F4

                    Case Keys.F9 ' Tecla F9


                End Select

                ibln_control_search = True

            End If
        End If
    End Sub

#End Region

#Region "Botões da Manipulação de Registro"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        ' The button text is read after the rule call, so which box gets focus depends on the text
        ' the rule leaves on the button compared with CO_Rule_New, ignoring case and the "&"
        ' accelerator.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        Else
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' A non-numeric id is saved as 0. A return of 1 refreshes the toolbar. A return of 2 means the
    ''' record is deactivated, and the user is asked whether to reactivate it, with No as the
    ''' default. Any other return leaves the form unchanged.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim intReturn As Integer = -1
        Dim dbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        intReturn = Mod_Query.Save(Me, istr_Table_Name, dbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        If intReturn = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf intReturn = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                If Save_Reactivate({istr_Table_Name}, dbl_Id, "", "") Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' The toolbar is refreshed only when Exclude returns True. A non-numeric id is sent as 0.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

#End Region

#Region "Btn_Search"

    ''' <summary>
    ''' One handler serves the search button and the four navigation buttons. It checks the
    ''' lowercased sender name against each constant in turn, and the first match wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim strName_Button As String = sender.Name.ToString.ToLower

        If strName_Button.Contains(CO_Btn_Manager_Search) Then
            ' The search dialog always targets the table, never the view, and receives the owner
            ' criterion.
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf strName_Button.Contains(CO_Btn_Manager_Next) Then
            ' Next starts from 0 when the box is not numeric, and Previous below starts from 1.
            ' First and Last pass 0 because the navigation type alone picks the record.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf strName_Button.Contains(CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf strName_Button.Contains(CO_Btn_Manager_First) Then
            Localizar(0, CO_Navigate_First)
        ElseIf strName_Button.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If

        strName_Button = Nothing

    End Sub

#End Region

#Region "Btn_Intervienca"

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)

    End Sub

    ''' <summary>
    ''' Only a positive numeric id is marked as default. The &gt; 0 comparison converts the text to
    ''' a number, which the IsNumeric check above allows.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        If IsNumeric(Txt_Id.Text) Then
            If Txt_Id.Text > 0 Then
                Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click

        ' Opens the data configuration dialog modally, owned by this form, with empty and zero
        ' arguments.
        Dim Frm_Cnf_DDA_Dados As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")

        Frm_Cnf_DDA_Dados.ShowDialog(Me)

    End Sub

    ''' <summary>
    ''' Shows the audit trail for the current id, or for id 0 when the box is not numeric.
    ''' </summary>
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

    End Sub

#End Region

#Region "Txt_Codigo"

    ''' <summary>
    ''' Example: focus arrives with "5", so GotFocus stores 5. The user types 7, and on leaving, 7
    ''' differs from 5, so Localizar(7) runs. Leaving with "5" runs nothing. An empty box becomes
    ''' "0" with no lookup. Zero, negative or non-numeric text that is not empty is left as typed.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus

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

    ''' <summary>
    ''' Records the id at focus time so that LostFocus can tell whether it was changed.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search Then

            sender.SelectAll()

            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)

        End If

    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress

        Integer_Only(e.KeyChar)

    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown

        ' Inside the id box, F3 clicks search directly, without the Enabled and Visible checks
        ' that the form-level shortcut makes.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

#End Region

#Region "Other_Text_Box"

    ''' <summary>
    ''' Sigla and Descricao select their whole text on focus, except while a shortcut or lookup is
    ''' moving focus.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus

        If ibln_control_search Then

            sender.SelectAll()

        End If

    End Sub

    ''' <summary>
    ''' Only Descricao is reformatted by Get_First_ToUpper on leaving; Sigla keeps its text as
    ''' typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus

        If ibln_control_search Then

            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)

        End If

    End Sub

#End Region

#Region "Localizar"

    ''' <summary>
    ''' Loads a record into the bound controls from the view if one exists, otherwise from the
    ''' table. The flag is off during Search so that filling controls cannot trigger lookups.
    ''' Example: Localizar(0, CO_Navigate_First) loads the first record, and Localizar(12) loads id
    ''' 12.
    ''' </summary>
    Sub Localizar(Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim intReturn As Integer = -1

        ibln_control_search = False

        intReturn = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A negative return changes neither the stored id nor the toolbar. Any return of 0 or more
        ' refreshes the toolbar as if search had been clicked.
        If intReturn > -1 Then

            If intReturn = 1 Then ' Caso haja um retorno sera chamado para efetuar eventos necessarios

                ' After a record is found, the stored id is taken from the box Search just filled,
                ' which may differ from the requested id when navigating.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

            ElseIf intReturn = 0 Then ' Caso não haja um registro a ser visualizado, os campos serao limpos e havera o foco no campo "Codigo" caso esteja habilitado

                If Txt_Id.Enabled Then

                    ' The integer 0 is converted to the text "0", matching what LostFocus writes
                    ' for an empty box.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()

                End If

            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' The id box is disabled again after every lookup, after the toolbar rule has run,
        ' whenever an owner criterion is set.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True

    End Sub

#End Region

End Class
