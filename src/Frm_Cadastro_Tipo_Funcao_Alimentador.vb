' Drives a record-maintenance form for one table: the constructor derives the table name from the
' form's name, switches reads to a matching "vw_" view when one exists, and collects the controls
' that searches fill. Toolbar buttons and keyboard shortcuts both end in PerformClick on the same
' toolbar items, so each action runs through its Click handler whether it came from the mouse or a
' key. Saves, deletes, printing and default marking go to the table, while Localizar reads from
' the view when one is present and refreshes idbl_Ctrl_Ids. The flag ibln_control_search is
' lowered while shortcuts or searches run, so the Id box's focus handlers do not start a second
' lookup.
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Rel
Imports Falcon_Dic.Clas_Forms

Partial Public Class Frm_Cadastro_Tipo_Funcao_Alimentador

#Region "Atributos"
    ''' <summary>
    ''' Relationship criterion passed in by the caller; when it is non-empty, the Id box is locked
    ''' and searches are filtered by it.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id last loaded, or last seen on entering the Id box; leaving the box compares against it so
    ''' an unchanged Id does not repeat the search.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0.0
    ''' <summary>
    ''' Gate for the focus handlers: True lets them select text, reformat and search, and it is
    ''' False while Localizar or a shortcut dispatch is running.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that FormClosing invokes by name, passing this form as
    ''' the argument.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls returned by Get_Fields_Control, passed to every Mod_Query.Search call so the found
    ''' row is written into them.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
#End Region

#Region "Construtores"
    ''' <summary>
    ''' Parameters_Forms is optional; without it the form starts with no criterion, no owner
    ''' callback and no record to load.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        Call InitializeComponent()

        ' Define o nome da tabele ou view de criação do formulário.
        istr_Table_Name = "`" + Mod_Head.Normalize_Table_Name(Me.Name) + "`"
        ' The view name strips the backticks from the table name and wraps it again, so table
        ' `abc` gives `vw_abc`; it is cleared when that view does not exist, and an empty view
        ' name makes later reads fall back to the table.
        istr_View_Name = "`vw_" + istr_Table_Name.Replace("`", "") + "`"
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        ' Define o valor do critério (relacionamento), para salvar e validar se existe algum registen com esse critério.
        If Not IsNothing(Parameters_Forms) Then
            ' Null values become empty strings, so later Trim calls on these fields always have a
            ' string to work on.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive Id is kept; the Load handler then opens that record, and here the
            ' toolbar is set up for the criterion.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Call Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' Carrega somente os controles de pesquisa
        Call Initialize_Controls()
    End Sub

    ''' <summary>
    ''' Picks the view when one was found, otherwise the table, both without backticks, as the
    ''' source whose columns are matched to the form's controls.
    ''' </summary>
    Private Sub Initialize_Controls()
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
#End Region

#Region "Métodos"
    Private Sub Frm_Cadastro_Tipo_Funcao_Alimentador_Load(Sender As Object, e As EventArgs) Handles Me.Load
        ' The icon always comes from the owner; centering and the 30-pixel downward shift apply
        ' only when the owner's name contains the list-form prefix.
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Call Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If
        End If

        ' Without a criterion the toolbar gets its default state using the Excluir caption; with a
        ' criterion, the Id box is disabled so the record cannot be switched.
        If Me.istr_Criterion_Owner.Trim.Length = 0 Then
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If
        ' Uses the broad navigation mode to load the Id handed in by the caller, and only when
        ' that Id is positive.
        If Me.idbl_Ctrl_Ids > 0.0 Then Call Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Funcao_Alimentador_FormClosed(Sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Me.Owner IsNot Nothing Then Me.Owner.BringToFront()
        Call Me.Dispose()
    End Sub

    ''' <summary>
    ''' The callback runs only when there is an owner and a method name was given; CallByName
    ''' resolves that method on the owner at run time by its name.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Funcao_Alimentador_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.Owner IsNot Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' With Ctrl and no Alt or Shift, the arrow keys map to first, previous, next and last and F3
    ''' maps to search, each only when the target button is enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Funcao_Alimentador_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If Not e.Alt Then
                If Not e.Shift Then
                    Select Case e.KeyCode
                        Case Keys.Up
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Call Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        Case Keys.Left
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Call Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        Case Keys.Right
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Call Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        Case Keys.Down
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Call Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        Case Keys.F3
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    End Select
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl shortcuts, such as Ctrl+S for Salvar, and unmodified function keys trigger toolbar
    ''' buttons; ibln_control_search is False around each dispatch so focus changes caused by the
    ''' clicks do not fire a lookup from the Id box.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Funcao_Alimentador_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True

                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Call Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Call Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Call Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.B
                    e.SuppressKeyPress = True

                Case Keys.C

                Case Keys.D

                ' Ctrl+F closes the form when Fechar is enabled and otherwise falls back to Novo,
                ' the same rule Escape follows below.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Call Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Call Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select
            ibln_control_search = True
        Else
            If Not e.Alt Then
                If Not e.Shift Then
                    ibln_control_search = False
                    Select Case e.KeyCode
                        Case Keys.F2
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        Case Keys.F3
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                        Case Keys.F5
                            e.SuppressKeyPress = True

                        Case Keys.F6
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Call Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                        Case Keys.F7
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Call Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()


                        Case Keys.F8
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Call Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                        Case Keys.F10
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Call Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()


                        Case Keys.F11
                            e.SuppressKeyPress = True

                        Case Keys.F12
                            e.SuppressKeyPress = True


                        Case Keys.Escape
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                                If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            Else
                                Call Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                            End If

                        ' Enter moves focus to the next tab stop, wrapping at the end; the flag is
                        ' set back to True first so the Id box's LostFocus can run its search
                        ' during that move.
                        Case Keys.Enter
                            ibln_control_search = True
                            e.SuppressKeyPress = True
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                        Case Keys.F4

                        Case Keys.F9

                    End Select
                    ibln_control_search = True
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Call Me.Close()
    End Sub

    ''' <summary>
    ''' Applies the default toolbar rule with the Novo caption, then reads the sender's caption,
    ''' lowercased and with the ampersand removed: when it equals the "new" rule text, focus goes to
    ''' Id, otherwise to Sigla.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        If sender.Text.ToString.ToLower.Replace("&", "") = Clas_Objetos.CO_Rule_New Then
            If Txt_Id.Enabled Then Call Txt_Id.Focus()
        Else
            If Txt_Sigla.Enabled Then Call Txt_Sigla.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        ' A non-numeric Id becomes 0, so an empty Id box saves with Id 0.
        Dim ibln_Result As Integer = -1, idbl_Id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        ibln_Result = Mod_Query.Save(Me, istr_Table_Name, idbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' Result 1 resets the toolbar; result 2 brings up a reactivation prompt whose default
        ' button is No, and the toolbar resets only if Save_Reactivate returns True; any other
        ' result leaves the form as it is.
        If ibln_Result = 1 Then
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf ibln_Result = 2 Then
            If MessageBox.Show("Este registro está desativado." + vbCrLf + "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, idbl_Id, "", "") Then
                    Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' A non-numeric Id is sent as 0, and the toolbar resets only when Exclude returns True.
        If Mod_Query.Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves five buttons and tells them apart by whether the lowercased button name
    ''' contains each manager constant; the constants are checked in this order, so the first match
    ''' wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim istr_Nome As String = sender.Name.ToString.ToLower()
        If istr_Nome.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            Call Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf istr_Nome.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next starts from the current Id, or 0 when the box is not numeric, while Previous
            ' falls back to 1; First and Last pass 0 and leave the position to the navigation
            ' type.
            Call Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Clas_Objetos.CO_Navigate_Next)
        ElseIf istr_Nome.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            Call Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Clas_Objetos.CO_Navigate_Previous)
        ElseIf istr_Nome.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            Call Localizar(0.0, Clas_Objetos.CO_Navigate_First)
        ElseIf istr_Nome.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Call Localizar(0.0, Clas_Objetos.CO_Navigate_Last)
        End If
        istr_Nome = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Call mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a numeric Id above zero can be marked as the default, so an empty box or a box
        ' holding "0" does nothing.
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0.0 Then
                Call Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit view for the current Id, or for 0 when
        ' the box is not numeric.
        Call Mod_Head.Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' Searches only for a positive Id that differs from the one saved on entry, so
            ' entering 5 and leaving with 5 does nothing; an empty box is reset to "0", while
            ' other non-positive text is left unchanged.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then
                    Call Localizar(Convert.ToDouble(sender.Text))
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the Id present on entry so LostFocus can tell whether it changed.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Call Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    ''' <summary>
    ''' F3 inside the Id box clicks Localizar without checking whether it is enabled or visible,
    ''' unlike the form-level F3.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Only Descricao is reformatted through Get_First_ToUpper on leaving; Sigla shares the
    ''' GotFocus handler but not this one.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

    ''' <summary>
    ''' Searches the view if one is present, otherwise the table, with the criterion and navigation
    ''' type; result 1 stores the loaded Id, 0 resets the Id box to 0 and focuses it when it is
    ''' editable, and a negative result skips the toolbar update.
    ''' </summary>
    Public Sub Localizar(Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim ibln_Result As Integer = -1
        ' Lowered during the search so focus moves, such as the Txt_Id.Focus call below, do not
        ' call Localizar again from the Id box handlers.
        ibln_control_search = False
        ibln_Result = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        If ibln_Result > -1 Then
            If ibln_Result = 1 Then
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf ibln_Result = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Call Txt_Id.Focus()
                End If
            End If
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' Disables the Id box again after the toolbar update whenever a criterion is set, whatever
        ' that update left enabled.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If
        ibln_control_search = True
    End Sub
#End Region
End Class
