' A maintenance screen for one database table: the constructor builds a backtick-quoted table name
' from the form's name and a "vw_" view name, which it keeps only if Valid_Table_Exists reports
' it. Record lookups read from the view when it exists and from the table otherwise, while save,
' delete, print, default-restore, audit and the search dialog all use the table. Optional
' Call_Forms parameters supply an owner criterion, an id to load during Load, and the name of an
' Owner method to call on closing. Keyboard shortcuts only PerformClick the matching toolbar
' buttons, and ibln_control_search stops the Txt_Id focus handlers from searching while code is
' moving focus.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Clas_Objetos

Partial Public Class Frm_Cadastro_Tipo_Eq_Partida_Iluminacao
    ''' <summary>
    ''' Stays empty unless the caller passes one; when it is set, Txt_Id is disabled in Load and
    ''' after every Localizar, and it is passed to both Search and Search_Table_Dinamic.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Last id known to be shown: set from the caller's Id, on Txt_Id focus entry and after a
    ''' successful Localizar. For example, after id 5 loads, leaving Txt_Id with 5 does not search
    ''' again, but 7 does.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0 'Controla os ids carregados
    Private ibln_control_search As Boolean = True 'Controla a pesquisa dos campos, para não ficar pesquisando no banco de dados
    ''' <summary>
    ''' Name of a method on Owner that FormClosing calls late-bound, passing this form; empty means
    ''' no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Filled once by Initialize_Controls and then reused by every Localizar call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Control() = Nothing
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        InitializeComponent()
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' Clearing the name makes Initialize_Controls and Localizar fall back to the table.
        If Not Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If
        If Not IsNothing(Parameters_Forms) Then
            ' Null properties become empty strings, so later .Trim calls on these fields need no
            ' null checks.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' An id of zero or less leaves idbl_Ctrl_Ids at 0, so Load loads nothing.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If
        ' Fills the control list that Localizar passes to Mod_Query.Search; it runs on the
        ' UI thread so the list is ready before Load can search.
        Initialize_Controls()
    End Sub
    Private Sub Initialize_Controls()
        ' Uses the bare name without backticks, taken from the view when one exists and from the
        ' table otherwise.
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Eq_Partida_Iluminacao_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not IsNothing(Owner) Then
            Me.Icon = Owner.Icon
            ' Only owners whose name contains the list-form prefix get this form centred over them
            ' and moved 30 pixels down.
            If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)
                Me.Top = Me.Top + 30
            End If
        End If
        ' Without an owner criterion the default button rule runs with the Excluir button's text;
        ' with a criterion, only the id field is locked.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If
        ' Uses CO_Navigate_Broad to load the id handed in through Parameters_Forms.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Eq_Partida_Iluminacao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not IsNothing(Owner) Then
            Owner.BringToFront()
        End If
        MyBase.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Eq_Partida_Iluminacao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not IsNothing(Owner) Then
            ' CallByName resolves the method at run time, so Owner must expose a method with this
            ' name that accepts the form, or closing raises an error.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles only Ctrl with neither Alt nor Shift: the arrows map to first, previous, next and
    ''' last, and F3 maps to Localizar; a button is clicked only while it is enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Eq_Partida_Iluminacao_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        'Teclas de Atalho 'Ctrl'
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Eq_Partida_Iluminacao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        'Teclas de Atalho 'Ctrl'
        If e.Control Then
            ' Turning the flag off stops the buttons clicked below from letting Txt_Id's LostFocus
            ' start its own search; it is turned back on before the Exit Sub.
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                ' When Fechar is disabled, Ctrl+F acts as Novo instead of closing; Escape below
                ' follows the same rule.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys match but do nothing, and their keystrokes are not suppressed.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
            ' Returning here means a Ctrl combination never reaches the function-key handling
            ' below.
            Exit Sub
        End If
        'Teclas de Atalho 'Alt'
        If Not e.Control And e.Alt Then
            Exit Sub
        End If
        'Teclas de Atalho 'Shift'
        If Not e.Control And e.Shift Then
            Exit Sub
        End If
        ibln_control_search = False
        Select Case e.KeyCode
            Case Keys.F2
                e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
            Case Keys.F3
                e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
            Case Keys.F5
                e.SuppressKeyPress = True
            Case Keys.F6
                e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
            Case Keys.F7
                e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
            Case Keys.F8
                e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
            Case Keys.F10
                e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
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
            ' The flag is turned on before focus moves, so leaving Txt_Id still searches. For
            ' example, typing 12 and pressing Enter runs Localizar(12) through LostFocus.
            Case Keys.Enter
                ibln_control_search = True
                e.SuppressKeyPress = True
                Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
            ' F4 and F9 are matched only so that they skip the other cases; they are not
            ' suppressed.
            Case Keys.F4
            Case Keys.F9
        End Select
        ibln_control_search = True
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The sender's text is compared in lower case without its '&'. When it differs from
        ' CO_Rule_New, focus goes to Txt_Sigla, otherwise to Txt_Id, and each only if that box is
        ' enabled.
        If sender.Text.ToString.ToLower.Replace("&", "") <> Clas_Objetos.CO_Rule_New Then
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        'Rotina de Salvar
        Dim Result_Save As Integer = -1
        ' Text that is not numeric becomes 0 and is passed to Save unchanged.
        Dim Id_Registro As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        Result_Save = Mod_Query.Save(Me, istr_Table_Name, Id_Registro, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' Results other than 1 and 2 leave the toolbar as it is.
        Select Case Result_Save
            Case 1 '-->Bem Sucedido
                Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            Case 2 '-->Desativado
                If MessageBox.Show("Este registro está desativado." & ControlChars.NewLine & _
                                       "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    ' Runs only after the user answers Yes; the dialog's default button is No, and
                    ' the toolbar is reset only if reactivation returns True.
                    If Mod_Query.Save_Reactivate({istr_Table_Name}, Id_Registro, "", "") Then
                        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                    End If
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Deletes by the id in Txt_Id, using 0 when the text is not numeric; the toolbar is reset only
    ''' when Exclude returns True.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        'Rotina de Excluir
        If Mod_Query.Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves five buttons and picks the action by checking whether the lower-case
        ' button name contains each manager constant, in this order.
        Dim Button_Name As String = sender.Name.ToString.ToLower
        If Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' A blank or non-numeric id moves Next from 0 and, on the line below, Previous from 1.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Clas_Objetos.CO_Navigate_Next)
        ElseIf Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), Clas_Objetos.CO_Navigate_Previous)
        ElseIf Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last ignore the current id and pass 0.
            Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        Button_Name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        'Rotina de Imprimir
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        'Rotina de Retornar ao Padrão de Fábrica os dados deste registro
        If IsNumeric(Txt_Id.Text) Then
            ' Only a positive numeric id is restored; 0 and blank text are skipped.
            If Txt_Id.Text > 0 Then Mod_Query.Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        'Rotina para visualizar a linha de auditoria, log do registro
        Mod_Head.Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' A positive id searches only if it differs from idbl_Ctrl_Ids, a blank box becomes
            ' "0", and any other value is left as typed.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then Localizar(sender.Text, "")
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Records the id on entry so LostFocus can tell whether the user changed it.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' Clicks Localizar directly, without the Enabled and Visible checks used at form level.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        ' Txt_Sigla shares this select-all handler but not the capitalising LostFocus below.
        If ibln_control_search Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Capitalises only Txt_Descricao, and only while the flag is on, so text that a search
        ' fills in is not changed.
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

    ''' <summary>
    ''' Public and called from Load, from the navigation buttons and from Txt_Id's LostFocus.
    ''' Navigate_Type chooses the direction, and an empty string searches for the exact id.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        'Localizar o registro no modo de manutenção
        Dim Result_Search As Integer = -1
        ' Turned off while Search fills the controls and moves focus, so focus events do not start
        ' another Localizar.
        ibln_control_search = False
        Result_Search = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        ' -1 leaves everything as it was. 1 stores the loaded id. 0 resets Txt_Id to 0 and focuses
        ' it if enabled. The toolbar rule runs for both 0 and 1.
        If Result_Search > -1 Then
            If Result_Search = 1 Then 'Localizado
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf Result_Search = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' Runs after the toolbar rule so that an owner-filtered form keeps its id field locked.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ibln_control_search = True
    End Sub
End Class
