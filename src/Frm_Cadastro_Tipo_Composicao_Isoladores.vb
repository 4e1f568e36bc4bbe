' Edits one record of a database table whose name comes from the form's own name, with toolbar
' actions for new, save, delete, search, record navigation, print, set-default and audit view, all
' delegated to shared library routines. The constructor resolves the table and optional view names
' and reads the caller's parameters, Initialize_Controls collects the bound field controls, and
' Load may open a requested id through Localizar. Keyboard shortcuts are mapped onto toolbar
' buttons with PerformClick, and focus events on Txt_Id start lookups. The ibln_control_search
' flag is shared by all handlers and turns off focus-driven behaviour while a search or a shortcut
' is running.
Imports Falcon_Dic.Clas_Forms
Partial Public Class Frm_Cadastro_Tipo_Composicao_Isoladores
    ''' <summary>
    ''' Owner criterion from the caller; when not empty, Txt_Id is kept disabled and the criterion
    ''' is passed to every search.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record last loaded or last seen when Txt_Id got focus; Txt_Id_LostFocus compares
    ''' against it to decide whether a new lookup is needed.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the focus handlers: while False, Txt_Id does not search and fields are not selected
    ''' or re-cased, so focus moves caused by Localizar or by shortcut handling do not start another
    ''' search.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the owner form that is invoked by late binding when this form closes;
    ''' empty means nothing is called.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Field controls bound to the table or view columns, filled once by Initialize_Controls and
    ''' handed to every Mod_Query.Search call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As System.Windows.Forms.Control = Nothing

    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        InitializeComponent()
        ' The table name is wrapped in backticks; with a normalized name of abc this gives `abc`,
        ' and the view name below becomes `vw_abc`.
        Me.istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        Me.istr_View_Name = "`vw_" & Me.istr_Table_Name.Replace("`", "") & "`"
        ' If no such view exists the view name is cleared, and Initialize_Controls and Localizar
        ' then fall back to the table name.
        If Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(Me.istr_View_Name, "") = False Then
            Me.istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then
            ' IIf turns a missing value into an empty string, so later .Trim calls on these fields
            ' never see Nothing.
            Me.istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            Me.istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' A positive id is stored so that Load opens that record; the toolbar is set up with
            ' the owner criterion only in this case.
            If Parameters_Forms.Id > 0 Then
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
            End If
        End If

        ' Initialize_Controls runs on the UI thread before the constructor returns, so
        ' ICtrl_Fields_Control_Search is assigned before Localizar, including the call from Load,
        ' can run.
        Me.Initialize_Controls()
    End Sub


    Private Sub Initialize_Controls()
        Me.ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, _
                                                                          IIf(Me.istr_View_Name.Trim.Length = 0, _
                                                                              Me.istr_Table_Name.Replace("`", ""), _
                                                                              Me.istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    ''' <summary>
    ''' Takes the owner's icon, positions the form, sets up the toolbar or locks the id field, and
    ''' finally loads any id requested by the caller.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Composicao_Isoladores_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


        If Not IsNothing(Me.Owner) Then
            Me.Icon = Me.Owner.Icon

            ' Only forms opened from a list form (owner name containing the list prefix) are
            ' centred on the owner, then moved 30 pixels down.
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then


                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If


        ' Without an owner criterion the toolbar gets its default state; with one, the id cannot
        ' be typed so the record stays tied to the caller's choice.
        If Me.istr_Criterion_Owner.Trim.Length = 0 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False
        End If
        ' Uses the broad navigation mode for the id passed in the constructor parameters.
        If Me.idbl_Ctrl_Ids > 0 Then
            Me.Localizar(Me.idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If


    End Sub

    Private Sub Frm_Cadastro_Tipo_Composicao_Isoladores_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' When a method name was supplied, CallByName invokes it on the owner with this form as its
    ''' single argument before the form closes.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Composicao_Isoladores_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not (Me.Owner Is Nothing) Then
            If Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl with arrows navigates between records (Up first, Left previous, Right next, Down last)
    ''' and Ctrl+F3 opens the search; Alt or Shift held together with Ctrl cancels all of these.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Composicao_Isoladores_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If (Not e.Alt) And (Not e.Shift) Then

                Select Case e.KeyCode

                    Case Keys.Up
                        e.SuppressKeyPress = True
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
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                End Select
            End If
        End If
    End Sub


    ''' <summary>
    ''' Ctrl shortcuts and plain function keys are mapped to toolbar buttons, each clicked only when
    ''' enabled and visible; the search flag is lowered during the click so focus changes it causes
    ''' do not trigger Txt_Id lookups, and is raised again at the end.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Composicao_Isoladores_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            Me.ibln_control_search = False

            Select Case e.KeyCode

                ' Ctrl+A and Ctrl+B are swallowed without any action.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                ' Ctrl+F behaves like Escape: when Close is disabled it starts a new record
                ' instead, otherwise it closes the form.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If


                ' These Ctrl combinations are listed with no action and are not suppressed, so the
                ' key still reaches the focused control.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O

            End Select

            Me.ibln_control_search = True
        Else
            If (Not e.Alt) And (Not e.Shift) Then
                Me.ibln_control_search = False
                Select Case e.KeyCode

                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    ' F5, F11 and F12 are swallowed without any action.
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The flag is raised before moving focus so that leaving Txt_Id with Enter
                    ' runs the same lookup as leaving it with Tab.
                    Case Keys.Enter
                        Me.ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                    Case Keys.F9

                End Select
                Me.ibln_control_search = True
            End If

        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The Novo button text is read after the rule call, so the comparison sees whatever text the
    ''' button has by then; for example &amp;New becomes new before it is compared with CO_Rule_New,
    ''' and the result decides whether focus goes to Txt_Sigla or Txt_Id.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        If sender.Text.ToString().ToLower().Replace("&", "") <> Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Me.Txt_Sigla.Enabled Then Me.Txt_Sigla.Focus()
        Else
            If Me.Txt_Id.Enabled Then Me.Txt_Id.Focus()
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim lint_Result As Integer = -1
        ' A non-numeric id such as an empty box becomes 0; the text 12 becomes 12.
        Dim dlb_Id As Double = IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)

        lint_Result = Falcon_Dic.Mod_Query.Save(Me, Me.istr_Table_Name, dlb_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' Result 1 resets the toolbar; result 2 asks whether to reactivate a deactivated record,
        ' defaulting to No, and the toolbar is reset only if the reactivation succeeds. Any other
        ' result leaves the form as it is.
        If lint_Result = 1 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf lint_Result = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", _
                           Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, _
                           MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {Me.istr_Table_Name}, dlb_Id, "", "") Then
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        If Falcon_Dic.Mod_Query.Exclude(Me, Me.istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), "", "", True) Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' Search and the four navigation buttons share this handler and are told apart by the
    ''' lower-cased button name; the first constant found in the name wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
                                                                                                             Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, _
                                                                                                             Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim lstr_Button_Locate As String = sender.Name.ToString().ToLower()

        If lstr_Button_Locate.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, Me.istr_Table_Name, Me.istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf lstr_Button_Locate.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next falls back to id 0 and Previous to id 1 when the id box is not numeric; First
            ' and Last ignore the current id and pass 0.
            Me.Localizar(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf lstr_Button_Locate.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            Me.Localizar(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf lstr_Button_Locate.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            Me.Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf lstr_Button_Locate.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Me.Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If

        lstr_Button_Locate = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, Me.istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Only a numeric id greater than 0 can be set as the default record.
        If IsNumeric(Me.Txt_Id.Text) Then
            If Convert.ToDouble(Me.Txt_Id.Text) > 0 Then
                Falcon_Dic.Mod_Query.Set_Default_Registry(Me.istr_Table_Name, Convert.ToDouble(Me.Txt_Id.Text), "", "")
            End If

        End If

    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As System.Object, e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit view for the current id, or for 0 when the id box is not numeric.
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, Me.istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), "")
    End Sub

    ''' <summary>
    ''' Looks up the typed id when the box is left: a positive id different from the one recorded at
    ''' GotFocus starts Localizar with no navigation type, while an empty box is reset to 0. For
    ''' example, entering with 5 and leaving with 8 loads record 8, but leaving with 5 does nothing.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If Me.ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Me.idbl_Ctrl_Ids <> sender.text Then
                    Me.Localizar(Convert.ToDouble(sender.Text))
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Selects the whole id and records it so the LostFocus handler can tell whether it was
    ''' changed.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.GotFocus
        If Me.ibln_control_search Then
            sender.SelectAll()
            Me.idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If


    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If Me.ibln_control_search Then
            sender.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is re-cased through Get_First_ToUpper on leaving, and only while the flag
    ''' is raised, so values written by Localizar are left as loaded.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Descricao.LostFocus

        If Me.ibln_control_search Then
            sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If

    End Sub

    ''' <summary>
    ''' Fills the bound controls from the view, or from the table if no view exists, for the given
    ''' id and navigation type. The search flag is lowered for the whole call so focus changes made
    ''' here do not start nested searches.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim lInt_Search_Result As Integer = -1

        Me.ibln_control_search = False

        lInt_Search_Result = Falcon_Dic.Mod_Query.Search(Me, Me.ICtrl_Fields_Control_Search, _
                                                         IIf(Me.istr_View_Name.Trim.Length = 0, _
                                                             Me.istr_Table_Name, _
                                                             Me.istr_View_Name), Id, Me.istr_Criterion_Owner, Navigate_Type, "", False)
        ' Result -1 leaves the form and toolbar untouched; 1 stores the loaded id; 0 resets the id
        ' box to 0 and focuses it when it is editable. The toolbar rule runs for 0 and 1.
        If lInt_Search_Result > -1 Then
            If lInt_Search_Result = 1 Then
                Me.idbl_Ctrl_Ids = IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)
            ElseIf lInt_Search_Result = 0 Then
                If Me.Txt_Id.Enabled Then
                    Me.Txt_Id.Text = 0
                    Me.Txt_Id.Focus()
                End If

            End If

            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Re-applied after each search so the id box stays locked whenever an owner criterion is
        ' in force, matching Load.
        If Me.istr_Criterion_Owner.Trim.Length > 0 Then
            Me.Txt_Id.Enabled = False
        End If

        Me.ibln_control_search = True
    End Sub
End Class
