' Edits one record at a time of a table whose name comes from the form's own name, and reads
' through a matching "vw_" view when one exists. The constructor resolves the table and view names
' and takes the caller's optional parameters: a callback method name, an owner criterion and a
' starting id. It then builds the list of bound controls, and Load applies the toolbar rules and
' opens the starting record through Localizar. Toolbar clicks, keyboard shortcuts and the focus
' events of Txt_Id all lead either into Localizar or into the library's save, exclude, print and
' audit calls. The flag ibln_control_search is shared by these paths: it is cleared while
' shortcuts or searches run so that focus events raised by them do not start another lookup or
' rewrite a field.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main

Partial Public Class Frm_Cadastro_Tipo_Eq_Seccionador
    ''' <summary>
    ''' Owner filter from the caller; when non-empty it is passed to Search and to the search
    ''' dialog, and it keeps Txt_Id disabled.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the id given by the caller, then the id of the record last loaded or the Txt_Id value
    ''' when it got focus; Txt_Id_LostFocus compares against it to skip reloading the same record.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate for the focus handlers: while False, GotFocus/LostFocus do nothing, which stops focus
    ''' moves caused by PerformClick or by Search filling controls from triggering lookups.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the Owner form that FormClosing calls by name, passing this form.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name already wrapped in backticks; every save, exclude, print and default call uses
    ''' this and never the view.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Stays empty when no view exists, and readers then fall back to the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Bound controls built once in the constructor and reused by every Localizar call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
    '______________________________________________________________________________________________
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        ' Chamada necessária para o Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Backticks are stripped and re-added, so a table `x` gives the view name `vw_x`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' When the view does not exist the name is cleared, so Initialize_Controls and Localizar
        ' read from the table instead.
        If Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then
            ' A Nothing property becomes an empty string, so later Trim.Length checks never meet a
            ' null.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List) = True, "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner) = True, "", Parameters_Forms.Criterion_Owner)
            ' Only a positive id is kept and only then is the toolbar set up with the owner
            ' criterion; a zero or negative id leaves idbl_Ctrl_Ids at 0, so Load performs no
            ' initial search.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        '_________________________________
        '_______________________________________
        ' ICtrl_Fields_Control_Search is filled here on the UI thread, before Load runs, and
        ' Localizar passes it to Search.
        Initialize_Controls()
    End Sub
    Private Sub Initialize_Controls()
        ' Fields are taken from the view when one was found, otherwise from the table, in both
        ' cases without backticks.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
    '______________________________________________________________________________________________
    Private Sub Frm_Cadastro_Tipo_Eq_Seccionador_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A form opened with an owner takes its icon, and when the owner is a list form it is
        ' centred on it and shifted 30 pixels down.
        If Me.Owner IsNot Nothing Then
            Me.Icon = Owner.Icon
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then ' To Frm_Deve_Lista_ Form's
                Center_Form_By_Owner(Me, Owner)
                Top = Top + 30
            End If
        End If
        'Determined ('Exclude', ' Desativate' = 'X' ) Disabled or Visible  
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' Without an owner criterion the toolbar gets the same rule used after a deletion,
            ' keyed by the Excluir button's text; with a criterion this is skipped and the id
            ' field is locked instead.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            'if form is owner then disabled fild is id
            Txt_Id.Enabled = False
        End If
        'Judge a position for the same DOUBLE
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids)
    End Sub

    ''' <summary>
    ''' Closing brings the owner back to the front and disposes this form.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Eq_Seccionador_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Me.Owner IsNot Nothing Then
            Me.Owner.BringToFront()
        End If
        MyBase.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Eq_Seccionador_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        'change for method in parent's form 
        If Me.Owner IsNot Nothing Then
            ' The owner must expose a method with this name that accepts one argument, or
            ' CallByName fails at run time while the form is closing.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl plus an arrow key steps through records through the navigation buttons, and Ctrl+F3
    ''' opens the search; this fires only when Alt and Shift are up, and each button must be enabled
    ''' first.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Eq_Seccionador_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control = True Then
            If e.Alt = False AndAlso
               e.Shift = False Then
                ' KeyCode carries no modifier bits, so these cases match the bare key.
                Select Case CInt(e.KeyCode)
                    Case Keys.Up : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso
                                                                  Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then _
                                                                  Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Eq_Seccionador_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then

            ' Cleared for the whole shortcut dispatch so that focus changes made by the clicked
            ' button do not run Txt_Id lookups, then restored after the Select.
            ibln_control_search = False
            Select Case CInt(e.KeyCode)

                ' Ctrl+A and Ctrl+B are only swallowed and perform no action.
                Case Keys.A : e.SuppressKeyPress = True :
                Case Keys.N : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso
                                                                 Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then _
                                                                 Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso
                                                                  Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then _
                                                                  Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso
                                                                 Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then _
                                                                 Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And
                                                                  Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then _
                                                                  Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso
                                                                         Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then _
                                                                         Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B : e.SuppressKeyPress = True :
                Case Keys.P : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso
                                                                         Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then _
                                                                         Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                ' Ctrl+F, like Escape, closes the form when Fechar is enabled; when Fechar is
                ' disabled it clicks Novo instead, if Novo is enabled and visible.
                Case Keys.F : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                                                              If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso
                                                                 Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                                                          Else
                                                              Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                                                          End If
                ' Ctrl with C, D, G, H, M or O is matched but neither handled nor suppressed, so
                ' the key still reaches the focused control.
                Case Keys.C :
                Case Keys.D :
                Case Keys.G :
                Case Keys.H :
                Case Keys.M :
                Case Keys.O :
            End Select
            ibln_control_search = True

        Else

            ' Function keys act only without Ctrl, Alt or Shift.
            If e.Alt = False AndAlso
               e.Shift = False Then
                ibln_control_search = False
                Select Case CInt(e.KeyCode)
                    Case Keys.F2 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso
                                                       Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then _
                                                       Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso
                                                       Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then _
                                                       Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    ' F5, F11 and F12 are swallowed with no action.
                    Case Keys.F5 : e.SuppressKeyPress = True :
                    Case Keys.F6 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso
                                                       Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then _
                                                       Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso
                                                       Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then _
                                                       Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso
                                                       Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then _
                                                       Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10 : e.SuppressKeyPress = True : If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso
                                                       Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then _
                                                       Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11 : e.SuppressKeyPress = True
                    Case Keys.F12 : e.SuppressKeyPress = True
                    Case Keys.Escape : e.SuppressKeyPress = True :
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso
                                    Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' The flag is set back to True before moving focus, so Txt_Id's LostFocus
                        ' runs and loads a typed id when Enter leaves that field.
                        ibln_control_search = True : e.SuppressKeyPress = True : Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4 :
                    Case Keys.F9 :
                End Select
                ' Restored here as well; the Enter case above has already set it.
                ibln_control_search = True
            End If
        End If
    End Sub
#Region "Barra de Ferramentas's kye's Event"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The caption is lowercased and its "&" mnemonic removed before comparison, so "&Novo"
        ' compares as "novo"; when it does not match CO_Rule_New, focus goes to Sigla, otherwise
        ' to Id, in each case only if that field is enabled.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            If Txt_Sigla.Enabled = True Then Txt_Sigla.Focus()
        Else
            If Txt_Id.Enabled = True Then Txt_Id.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim Result As Integer = -1
        ' Non-numeric id text is saved as id 0.
        Dim _id As Double = CDbl(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))

        Result = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, _id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' Save returns 1 on success and 2 when the record exists but is deactivated; any other
        ' value leaves the toolbar unchanged.
        If Result = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        Else
            If Result = 2 Then
                ' The reactivation prompt defaults to No, so pressing Enter does not reactivate.
                If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    If Falcon_Dic.Mod_Query.Save_Reactivate({istr_Table_Name}, _id, "", "") = True Then
                        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        Dim _id As Double = CDbl(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))
        ' The toolbar is reset only when Exclude reports success.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, _id, "", "", True) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
    End Sub

    ''' <summary>
    ''' One handler serves the search and the four navigation buttons, telling them apart by a
    ''' substring of the sender's lowercased name; the tests run in order, so a name holding two
    ''' constants takes the first match.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim obj_event_name As String = sender.Name.ToString.ToLower
        If obj_event_name.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        Else
            If obj_event_name.Contains(CO_Btn_Manager_Next) Then
                ' The fallback differs by direction: with empty Txt_Id, Next calls Localizar(0,
                ' next) while Previous calls Localizar(1, previous).
                Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)), CO_Navigate_Next)
            Else
                If obj_event_name.Contains(CO_Btn_Manager_Previous) Then
                    Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1)), CO_Navigate_Previous)
                Else
                    If obj_event_name.Contains(CO_Btn_Manager_First) Then
                        ' First and Last pass id 0 and rely on the navigation type alone.
                        Localizar(0, CO_Navigate_First)
                    Else
                        If obj_event_name.Contains(CO_Btn_Manager_Last) Then Localizar(0, CO_Navigate_Last)
                    End If
                End If
            End If
        End If
        obj_event_name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Printing uses the table name, not the view.
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' The default registry is set only for a numeric id above 0; for anything else nothing
        ' happens.
        If IsNumeric(Txt_Id.Text) Then If CDbl(Txt_Id.Text) > 0 Then Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
    End Sub
    '______________________________________________________________________________________________
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' A double-click on the status bar opens the audit view for the current id, or for 0 when
        ' Txt_Id is not numeric.
        Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)))
    End Sub
#End Region
#Region "Projected Control's "
#Region "Campos: "
    'Campos: 
    ' id 
    ' sigla 
    ' descricao 
    ' ativo 

#Region "id - Control's Custom Event"
    ''' <summary>
    ''' Example: focusing a field holding 12 stores 12; typing 15 and leaving calls Localizar(15),
    ''' and typing 12 again calls nothing. Text left empty becomes "0", and other non-numeric text
    ''' is left as it is.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search = True Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = sender.text Then Localizar(sender.Text, "")
            Else
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search = True Then
            sender.SelectAll()
            ' Records the id shown on entry so LostFocus can tell whether it changed.
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Keystrokes in the id field pass through Integer_Only.
        Integer_Only(e.KeyChar)
    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the id field opens the search directly, without the enabled and visible checks
        ' the form-level shortcut makes.
        If CInt(e.KeyCode) = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
#End Region
#Region "Sigla - Control's Custom Event"
#End Region
#Region "Descricao - Control's Custom Event"
#End Region
#Region "Chk_Ativo - Control's Custom Event"
#End Region
#End Region
#Region "Others Regions"
    ''' <summary>
    ''' Sigla and Descricao select all their text on entry, except during shortcut dispatch or a
    ''' search.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search = True Then sender.SelectAll()
    End Sub
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Only Descricao is reformatted by Get_First_ToUpper when it loses focus; Sigla keeps what
        ' was typed.
        If ibln_control_search = True Then sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
    End Sub
#End Region
#End Region
#Region "Search on the table "
    ''' <summary>
    ''' The flag is off while Search fills the bound controls so their focus events stay inert;
    ''' reading uses the view when present. Result 1 stores the loaded id, and 0 resets Txt_Id to 0
    ''' and focuses it when enabled. Any non-negative result reapplies the toolbar rule, while a
    ''' negative one leaves the toolbar untouched.
    ''' </summary>
    Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim Result_Q As Integer = -1
        ibln_control_search = False
        Result_Q = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If Result_Q > -1 Then

            If Result_Q = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))
            Else
                If Result_Q = 0 Then
                    If Txt_Id.Enabled = True Then
                        Txt_Id.Text = 0
                        Txt_Id.Focus()
                    End If
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If
        ' Relocked after the toolbar rule on every path, so a form with an owner criterion keeps
        ' the id field disabled whatever that rule set.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ibln_control_search = True
    End Sub
#End Region
End Class
