' Edits one record type's table through a toolbar-driven form, with lookup by numeric code, record
' navigation, save, delete, print, setting a default record and an audit view. The constructor
' works out the table name, and a "vw_" view name if that view exists, from the form's name, then
' builds the field-control list that Localizar fills from the view, or from the table when there
' is no view. A record code passed in is stored and looked up in Load. The ibln_control_search
' flag is cleared while shortcuts and searches run so that focus changes they cause do not start
' another lookup or reformat fields. Most actions end by calling Rule_Button_Registration_Default
' with the triggering button's caption to reset the toolbar.
Partial Public Class Frm_Cadastro_Tipo_Compensador_Reativo
    ''' <summary>
    ''' Filter passed by the caller that limits lookups to one owner; when it is non-empty, the code
    ''' box is kept disabled so the user cannot move to another record.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Code of the record last loaded or last seen when the code box got focus; Txt_Id_LostFocus
    ''' compares against it so that leaving the box without a change does not search again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the code box's lookup-on-leave and for select-all and capitalization on focus; set
    ''' to False around searches and shortcut handling.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, run by late binding with this form as argument when the
    ''' form closes.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls bound to columns of the table or view, built once in the constructor and passed to
    ''' every Search call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        InitializeComponent()

        ' Backtick-quoted name, so a normalized form name "x" gives the table "`x`" and the
        ' candidate view "`vw_x`".
        istr_Table_Name = ("`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`")
        istr_View_Name = ("`vw_" & istr_Table_Name.Replace("`", "") & "`")
        ' An empty view name later means "use the table" in both Initialize_Controls and
        ' Localizar.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then
            ' IsNothing guards keep the string fields non-null, so the later .Trim calls on them
            ' cannot fail on a missing parameter.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive code is kept for lookup in Load, and the toolbar is set up for the
            ' owner filter only in that case.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The field-control list is built on the UI thread before the constructor returns, so it is
        ' ready when Load searches for a record code passed in.
        Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' The field list is built against the same source Localizar reads from, the view when it
        ' exists, with backticks removed.
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0 _
                                                                                         , istr_Table_Name.Replace("`", "") _
                                                                                         , istr_View_Name.Replace("`", "")) _
                                                                                 , SS_All, "", False)
    End Sub

    ''' <summary>
    ''' Takes the owner's icon; when the owner's name marks it as a list form, the form is centred
    ''' over it and moved 30 pixels down.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Compensador_Reativo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Owner Is Nothing Then
            Me.Icon = Owner.Icon
            If Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)
                Me.Top = (Me.Top + 30)
            End If
        End If

        ' With no owner filter the toolbar starts in its default state, using the delete button's
        ' caption as the rule; with a filter the code box is locked instead.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes _
                                                                          , Tsp_Barra_Opcoes_Tsb_Excluir.Text _
                                                                          , True)
        Else
            Txt_Id.Enabled = False
        End If

        ' A code from the caller is loaded with broad navigation once the form and its field list
        ' exist.
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
    End Sub

    Private Sub Frm_Cadastro_Tipo_Compensador_Reativo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not Owner Is Nothing Then Owner.BringToFront()
        ' Disposal is explicit once the form has closed and the owner is back in front.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs before closing so the owner's named method still gets this form as a live object.
    ''' CallByName binds at run time, so a name the owner lacks raises an error only here.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Compensador_Reativo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

    ''' <summary>
    ''' Ctrl with an arrow key, without Alt or Shift, presses first, previous, next or last; Ctrl+F3
    ''' opens the search. Each click runs only when the button is enabled, so disabled navigation
    ''' does nothing.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Compensador_Reativo_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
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

    ''' <summary>
    ''' Ctrl shortcuts are handled first; function keys, Escape and Enter apply only with no
    ''' modifier. ibln_control_search stays False while a button runs, so focus moving off the code
    ''' box during that click starts no lookup.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Compensador_Reativo_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are swallowed with no action, while the empty cases for C, D,
                ' G, H, M and O leave those keys to reach the control.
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
                ' Ctrl+F, like Escape, closes the form when the close button is enabled; otherwise
                ' it presses New if available, leaving the current edit instead of closing.
                Case Keys.F
                    e.SuppressKeyPress = True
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
            ibln_control_search = True
        Else
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False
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
                    ' Enter turns the flag back on before moving focus, so leaving the code box
                    ' with Enter does run the lookup in Txt_Id_LostFocus. Focus goes to the next
                    ' tab stop, including nested controls, without wrapping past the last one.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        SelectNextControl(Me.ActiveControl, True, True, True, False)
                    ' F4 and F9 are neither handled nor suppressed, so the focused control still
                    ' receives them.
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
        ' The toolbar rule runs before the caption check, so the comparison reads the button's
        ' caption after that call.
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The caption is lowercased and its access-key ampersand removed, so "&Novo" compares as
        ' "novo". When it differs from CO_Rule_New, focus goes to Txt_Sigla; when it matches, to
        ' the code box.
        If Not sender.Text.ToString.ToLower.Replace("&", "") = Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lint_Retorno As Integer = -1
        ' A non-numeric code box is saved with code 0.
        Dim ldbl_id As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        ' Save's result decides the follow-up: 1 resets the toolbar, 2 means the record exists but
        ' is deactivated, and any other value leaves the form as it is.
        lint_Retorno = Falcon_Dic.Mod_Query.Save(Me _
                                                 , istr_Table_Name _
                                                 , ldbl_id _
                                                 , False _
                                                 , Nothing _
                                                 , Nothing _
                                                 , Nothing _
                                                 , Nothing _
                                                 , "" _
                                                 , "" _
                                                 , True _
                                                 )
        If lint_Retorno = 1 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me _
                                                                     , Tsp_Barra_Opcoes _
                                                                     , Tsp_Barra_Opcoes_Tsb_Salvar.Text _
                                                                     , True _
                                                                     )
        ElseIf lint_Retorno = 2 Then
            ' The prompt defaults to No, so pressing Enter does not reactivate; the toolbar is
            ' reset only when the reactivation itself succeeds.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name} _
                                                        , ldbl_id _
                                                        , "" _
                                                        , "" _
                                                       ) Then
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me _
                                                                             , Tsp_Barra_Opcoes _
                                                                             , Tsp_Barra_Opcoes_Tsb_Salvar.Text _
                                                                             , True _
                                                                             )
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' Deletion uses code 0 when the box is not numeric, and the toolbar is reset only when
        ' Exclude returns True.
        If Falcon_Dic.Mod_Query.Exclude(Me _
                                        , istr_Table_Name _
                                        , CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) _
                                        , "" _
                                        , "" _
                                        , True _
                                       ) Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me _
                                                                     , Tsp_Barra_Opcoes _
                                                                     , Tsp_Barra_Opcoes_Tsb_Excluir.Text _
                                                                     , True _
                                                                    )
        End If
    End Sub

    ''' <summary>
    ''' One handler serves search and the four navigation buttons; the lowercased button name picks
    ''' the branch, and the first matching constant in this order wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim lstr_Lcl_Str As String = sender.Name.ToString.ToLower
        If lstr_Lcl_Str.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            ' The search window is limited by the same owner filter as Localizar and uses the base
            ' table rather than the view.
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me _
                                                          , Falcon_Dic.Clas_Objetos.CO_Method_Search_Default _
                                                          , istr_Table_Name _
                                                          , istr_Criterion_Owner _
                                                          , "" _
                                                          , Nothing _
                                                          , "" _
                                                          , SS_All _
                                                          , False _
                                                          , False _
                                                          , False _
                                                          , "" _
                                                         )
        ElseIf lstr_Lcl_Str.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next starts from the current code, or from 0 when the box is not numeric.
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf lstr_Lcl_Str.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            ' Previous falls back to 1 instead of 0 when the box is not numeric.
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf lstr_Lcl_Str.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last pass 0 as the code, so the navigation type is the only input that
            ' matters.
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf lstr_Lcl_Str.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If
        lstr_Lcl_Str = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints records of this form's table, with 1 as the fixed third argument.
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me _
                                                                   , istr_Table_Name _
                                                                   , 1 _
                                                                  )
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' A default record is set only for a numeric code above zero, so "0", blanks and text do
        ' nothing.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar shows audit data for the current code, or 0 when the box
        ' is not numeric.
        Falcon_Sup.Mod_Head.Visualize_Audit(Me _
                                            , istr_Table_Name _
                                            , CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) _
                                            , "" _
                                            )
    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' Example: the box held 5 on focus and still holds 5, so no search runs; change it to
            ' 7 and Localizar(7) runs. A blank box becomes "0", and other non-numeric text is left
            ' as it is.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then Localizar(CDbl(sender.Text))
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Records the code present on entry, the baseline that Txt_Id_LostFocus compares
            ' against.
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Each typed character goes through Integer_Only with a null second character before the
        ' box accepts it.
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the code box opens the search dialog.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Description and abbreviation select their text on entry, but only while searches are not
    ''' running.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Only the description is reformatted on leave, by Get_First_ToUpper with False as its
        ' second argument.
        If ibln_control_search Then sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

    ''' <summary>
    ''' Public entry point for loading a record, by code alone or with a navigation type; the form's
    ''' own handlers call it for Load, the code box and the navigation buttons.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim lint_Retorno As Integer = -1
        ' Filling the fields moves text and focus, so lookups on focus changes are held off until
        ' the end.
        ibln_control_search = False
        ' Reads from the view when it exists, otherwise from the table, under the owner filter.
        lint_Retorno = Falcon_Dic.Mod_Query.Search(Me _
                                                   , ICtrl_Fields_Control_Search _
                                                   , CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name)) _
                                                   , Id _
                                                   , istr_Criterion_Owner _
                                                   , Navigate_Type _
                                                   , "" _
                                                   , False _
                                                   )
        ' A result of -1 or lower changes nothing, not even the toolbar. A result of 1 takes the
        ' loaded code as the new baseline. A result of 0 resets an enabled code box to "0" and
        ' focuses it for another try.
        If lint_Retorno > -1 Then
            If lint_Retorno = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf lint_Retorno = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = "0"
                    Txt_Id.Focus()
                End If
            End If
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' The owner lock is applied again after the search and toolbar update, whatever state
        ' those calls left the code box in.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        ' Restored at the end of the method, so a failing search leaves the flag False.
        ibln_control_search = True
    End Sub
End Class
