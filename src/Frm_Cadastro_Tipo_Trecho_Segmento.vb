' Implements a Windows Forms screen for editing the records of one database table, whose name
' comes from the form's own name. Reads go through a view named "vw_" plus that table name when
' such a view exists. The toolbar buttons drive save, exclude, print, default-record and search or
' navigation through shared library routines, and the keyboard shortcuts only press those buttons.
' Localizar is the one path that loads a record into the fields. It lowers ibln_control_search
' while loading so the focus handlers neither start another lookup nor rewrite field text. The
' constructor must set the table and view names before Initialize_Controls builds the field list
' that Localizar hands to Search.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Mod_Query
Imports Falcon_Rel.mod_Impressao

Partial Public Class Frm_Cadastro_Tipo_Trecho_Segmento
    ''' <summary>
    ''' Owner criterion supplied by the caller. When it is not empty, Txt_Id stays disabled after
    ''' Load and after every Localizar, and the value is passed to Search and Search_Table_Dinamic
    ''' on every lookup.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Last id loaded or seen when Txt_Id got focus; Nothing on a Double is 0. Txt_Id_LostFocus
    ''' compares against it to skip a lookup when the id did not change.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = Nothing
    ''' <summary>
    ''' While False, the focus handlers of Txt_Id, Txt_Sigla and Txt_Descricao do nothing. KeyDown
    ''' and Localizar clear it around actions that move focus or refill fields, then set it back to
    ''' True.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, invoked late-bound by CallByName when this form closes.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    Private istr_Table_Name As String = String.Empty 'table name
    Private istr_View_Name As String = String.Empty 'view name
    ''' <summary>
    ''' Field controls returned by Get_Fields_Control, built once in Initialize_Controls and passed
    ''' to Search on every lookup.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    Private Sub Initialize_Controls()
        ' Uses the view when one was found, otherwise the table. The backtick quoting is stripped,
        ' so `x` becomes x.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        MyBase.New()

        'This method is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' For a table `x` the view name becomes `vw_x`. If Valid_Table_Exists rejects it, the name
        ' is cleared and every later read falls back to the table.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        If Not Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then
            ' Null parameters become empty strings, so the later .Trim calls on these fields never
            ' run on Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive id is kept; Load then fetches it. The toolbar is set up for the
            ' owner criterion in the same case.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' Initialize_Controls fills ICtrl_Fields_Control_Search before the constructor returns.
        Initialize_Controls()

    End Sub

    ''' <summary>
    ''' Copies the owner's icon. When the owner's name contains the list-form prefix, the form is
    ''' centred on the owner and moved 30 pixels down.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Trecho_Segmento_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon 'apply the same icon of main form
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Call Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' Without an owner criterion, the toolbar gets its default state, keyed by the Excluir
        ' button's caption. With one, the id field is locked so the user cannot leave the supplied
        ' record.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' A positive id supplied by the caller is loaded with the broad navigation mode.
        If idbl_Ctrl_Ids > 0 Then Call Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Trecho_Segmento_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Me.Owner IsNot Nothing Then
            Me.Owner.BringToFront()
        End If
        ' Disposing here releases the form as soon as it has closed.
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Trecho_Segmento_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Not Me.Owner Is Nothing Then
            ' The owner method named by the caller receives this form as its only argument.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

#Region " Keys Events "

    ''' <summary>
    ''' Ctrl+arrow keys page through records (Up first, Left previous, Right next, Down last), and
    ''' Ctrl+F3 opens the search. This runs only when neither Alt nor Shift is held.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Trecho_Segmento_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.Control AndAlso Not e.Alt AndAlso Not e.Shift Then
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
    End Sub

    Private Sub Frm_Cadastro_Tipo_Trecho_Segmento_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.Control Then
            ' Cleared so focus changes caused by the pressed buttons trigger no id lookup or text
            ' rewrite. It is restored after the Select.
            ibln_control_search = False

            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed with no action. The empty cases for C, D, G, H,
                ' M and O do not suppress the key, so default handling still runs.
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
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' When the close button is disabled, Ctrl+F presses Novo instead, and Novo's
                    ' handler branches on its current caption. Escape below follows the same rule.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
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

            ibln_control_search = True 'back the default
        Else
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False

                ' Plain function keys map to toolbar actions: F2 new, F3 search, F6 save, F7
                ' print, F8 exclude, F10 default record. F5, F11 and F12 are swallowed without any
                ' action.
                Select Case e.KeyCode
                    Case Keys.F2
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
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    ' Enter sets the flag back to True before moving on, so the LostFocus of the
                    ' control being left, such as Txt_Id, still runs its lookup.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        ' Moves forward to the next tab stop, including nested controls, without
                        ' wrapping past the last one.
                        SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                    Case Keys.F9
                End Select

                ibln_control_search = True 'back the default
            End If
        End If
    End Sub

#End Region

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

#Region " Buttons Events Operation "

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The caption is read after the rule call, which may have changed it; the & accelerator is
        ' removed and the text lowercased. If it equals CO_Rule_New, focus goes to the id field,
        ' otherwise to Txt_Sigla.
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim Idint_Ret As Integer = -1
        ' A non-numeric or empty id becomes 0 before it is passed to Save.
        Dim Iint_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

        'chamar a procedure que salva os dados na mod_Query...
        Idint_Ret = Save(Me, istr_Table_Name, Iint_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' Save result 1 resets the toolbar. Result 2 offers to reactivate the record, with No as
        ' the default button, and the toolbar is reset only if Save_Reactivate succeeds. Any other
        ' result leaves the toolbar unchanged.
        If Idint_Ret = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf Idint_Ret = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate({istr_Table_Name}, Iint_Id, "", "") Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric id is sent as 0. The toolbar is reset only when Exclude reports success.
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
    End Sub

#End Region

#Region " Buttons Search "

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' The lowercased button name is tested with Contains, and the first match wins. A name
        ' that contains the search constant is always treated as search, even if it also contains
        ' a navigation constant.
        Dim Istr_Button_Name As String = sender.Name.ToString.ToLower

        If Istr_Button_Name.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf Istr_Button_Name.Contains(CO_Btn_Manager_Next) Then
            ' With an empty or non-numeric id, Next starts from 0 and Previous from 1. An empty
            ' Txt_Id gives Localizar(0, Next) and Localizar(1, Previous).
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf Istr_Button_Name.Contains(CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf Istr_Button_Name.Contains(CO_Btn_Manager_First) Then
            ' First and Last ignore the current id and always pass 0.
            Localizar(0, CO_Navigate_First)
        ElseIf Istr_Button_Name.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)
        End If

        Istr_Button_Name = Nothing
    End Sub

#End Region

#Region " Print "

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

#End Region

#Region " Registero Padrão "

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) Then
            ' The default record can be set only for a numeric id greater than zero.
            If Convert.ToDouble(Txt_Id.Text) > 0 Then Call Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
        End If
    End Sub

#End Region

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit view for the current id, or for 0 when
        ' the id is not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

#Region " Control Events Operation "

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' Runs a lookup only for a positive numeric id that differs from the one stored at
            ' focus time. If GotFocus stored 5 and the user types 8, the test 5 <> 8 passes and
            ' Localizar(8, "") runs. Typing 5 again skips the lookup. An empty field is reset to
            ' "0".
            If (IIf(IsNumeric(sender.Text), sender.Text, 0) > 0) Then
                If idbl_Ctrl_Ids <> sender.text Then Localizar(sender.Text, "")
            Else
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Records the id on entry so LostFocus can tell whether the user changed it.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Integer_Only filters each typed character for the id field.
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the id field presses Localizar directly, without the Enabled and Visible
        ' checks the form-level shortcut uses.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is normalised on leave, through Get_First_ToUpper with False.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Loads a record through Search into the fields in ICtrl_Fields_Control_Search, reading from
    ''' the view when present. Result -1 leaves the toolbar alone. Result 1 stores the loaded id.
    ''' Result 0 resets an enabled id field to 0 and focuses it.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim Idint_Ret As Integer = -1

        ' The flag is lowered so that filling fields and moving focus during Search trigger no
        ' nested lookup.
        ibln_control_search = False
        Idint_Ret = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If Idint_Ret > -1 Then
            If Idint_Ret = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf Idint_Ret = 0 Then
                If Txt_Id.Enabled Then
                    ' The integer 0 is converted to the text "0".
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Reapplied after the toolbar rule runs, so an owner-locked form keeps its id field
        ' disabled whatever the rule set.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ibln_control_search = True
    End Sub

End Class
